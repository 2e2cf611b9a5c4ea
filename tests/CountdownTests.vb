''' <summary>
''' Checks the countdown in lblTime by raising Timer1's OnTick and ScrTime's OnScroll directly, so
''' no real time passes; asking a question starts the count from ScrTime's value.
''' </summary>
Public Class CountdownTests

    Private Sub Tick(f As Form1)
        Raise(f.Timer1, "OnTick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub QuestionStartsTheCountdownAndAutoCallsTheNextQuestionPastZero()
        Using f = Opened()
            Click(f.chkEquations)
            Click(f.chkSelectAll)
            f.ScrTime.Value = 2
            Ask(f)
            Assert.True(f.Timer1.Enabled)
            Assert.Equal("2", f.lblTime.Text)

            Tick(f)
            Assert.Equal("1", f.lblTime.Text)
            ' Without chkAuto the count stays at 0 over further ticks, and no second question
            ' appears.
            For i = 1 To 3
                Tick(f)
                Assert.Equal("0", f.lblTime.Text)
            Next
            Assert.Equal("", f.lblQuestion2.Text)

            ' With auto ticked, one tick at 0 asks the next question and restarts the count from
            ' the new ScrTime value, 5.
            Click(f.chkAuto)
            f.ScrTime.Value = 5
            Tick(f)
            Assert.NotEqual("", f.lblQuestion2.Text)
            Assert.Equal("5", f.lblTime.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ScrollingSetsTheTime()
        Using f = Opened()
            f.ScrTime.Value = 12
            Raise(f.ScrTime, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 12))
            Assert.Equal("12", f.lblTime.Text)
        End Using
    End Sub

End Class
