''' <summary>
''' Checks the state a newly shown Form1 opens in: its title, Question disabled, and all three
''' topics visible.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub NewFormOpensWithTitleQuestionDisabledAndTopicsShown()
        Using f = Opened()
            Assert.Equal("Equations Bingo", f.Text)
            Assert.False(f.btnNext.Enabled)
            Assert.True(f.chkEquations.Visible)
            Assert.True(f.chkSubstitute.Visible)
            Assert.True(f.chkPercentage.Visible)
        End Using
    End Sub

End Class
