''' <summary>
''' Checks what clicking a topic, or the select-all box, does to the ten form boxes, the five power
''' marks and the negative option.
''' </summary>
Public Class TopicTests

    <Theory>
    <InlineData("chkEquations", "+ -|x /|ax+-b=y|a(x+-b)=y|a/bx=y|a-bx=y|ax +-b=y|ax +-bx+-c=y|ax +-bx=y|ax +b=y", "11101", False)>
    <InlineData("chkSubstitute", "ax+b|a(x+b)|ax-b|a(x-b)|ax|a-bx|ax +bx|(ax+b)(cx+d)|ax +bx+c|ax +b", "11011", True)>
    <InlineData("chkPercentage", "25,50,75|10|mult of 10|general|10,50 -|10,50 +|general +|reverse +|general -|reverse -", "00000", False)>
    Public Sub TopicSetsItsFormsMarksAndNeg(topic As String, captions As String, marks As String, negShown As Boolean)
        Using f = Opened()
            ' Ticked beforehand so the test shows that choosing any topic clears it.
            f.chkAllowNegative.Checked = True
            Dim chosen = CType(f.Controls(topic), CheckBox)
            Click(chosen)

            Assert.True(chosen.Checked)
            Assert.Equal(captions.Split("|"c), Enumerable.Range(1, 10).Select(Function(n) FormBox(f, n).Text))
            ' Choosing one topic hides and unticks the other two.
            For Each other In {f.chkEquations, f.chkSubstitute, f.chkPercentage}.Where(Function(b) b IsNot chosen)
                Assert.False(other.Visible)
                Assert.False(other.Checked)
            Next
            Assert.True(f.btnNext.Enabled)
            Dim shownMarks = {f.lblsquared1, f.lblsquared2, f.lblsquared3, f.lblSquared4, f.lblcubed}
            Assert.Equal(marks, String.Concat(shownMarks.Select(Function(m) If(m.Visible, "1", "0"))))
            Assert.Equal(negShown, f.chkAllowNegative.Visible)
            Assert.False(f.chkAllowNegative.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub AllTicksAndClearsTheTenForms()
        Using f = Opened()
            ' chkSelectAll toggles: the first click ticks all ten boxes and the second clears
            ' them.
            Click(f.chkSelectAll)
            Assert.All(Enumerable.Range(1, 10), Sub(n) Assert.True(FormBox(f, n).Checked))
            Click(f.chkSelectAll)
            Assert.All(Enumerable.Range(1, 10), Sub(n) Assert.False(FormBox(f, n).Checked))
        End Using
    End Sub

End Class
