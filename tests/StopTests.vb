Public Class StopTests

    ''' <summary>
    ''' A Windows Forms timer ticks inside the message box's own loop and answers it No. Yes ends
    ''' the whole process, the test host with it, so it is left untested.
    ''' </summary>
    <Fact>
    Public Sub StopAnsweredNoLeavesTheProgramRunning()
        Using f = Opened()
            Dim asked As String = Nothing
            Using answerer As New Timer() With {.Interval = 100}
                AddHandler answerer.Tick,
                    Sub()
                        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o IsNot f)
                        If box Is Nothing Then Return
                        answerer.Stop()
                        asked = box.Text & ": " & String.Join(" ", box.Controls.OfType(Of Button)().Select(Function(b) b.Text).OrderByDescending(Function(t) t))
                        box.Controls.OfType(Of Button)().Single(Function(b) b.Text = "No").PerformClick()
                    End Sub
                answerer.Start()
                f.btnEnd.PerformClick()
            End Using

            Assert.Equal("End of program: Yes No", asked)
            Assert.False(f.IsDisposed)
            Assert.True(f.Visible)
        End Using
    End Sub

End Class
