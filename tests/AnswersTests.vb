''' <summary>
''' Exercises the Show Answers button as a toggle: the first click reveals answers and the second
''' restores the questions. Each test opens a form, picks a topic with check boxes, asks questions,
''' then checks label text, colours and button states after each click. The hide checks hold only
''' because they follow a show on the same form. The last test checks that the toggle leaves
''' Question disabled when no topic was chosen.
''' </summary>
Public Class AnswersTests

    <Fact>
    Public Sub ShowAnswersPutsSubstituteAnswersInPlaceOfTheMarkAndHidePutsItBack()
        Using f = Opened()
            Click(f.chkSubstitute)
            Click(f.chkSelectAll)
            ' Both one and two digit answers, since hiding cuts the answer off by its length.
            Dim answers As New List(Of Integer)
            Do
                answers.Add(Ask(f))
            Loop Until answers.Any(Function(a) a < 10) AndAlso answers.Any(Function(a) a >= 10)
            ' Labels are looked up as lblQuestion1 to lblQuestionN, one per answer, so the test
            ' relies on the nth question asked landing in the nth label.
            Dim slots = Enumerable.Range(1, answers.Count).Select(Function(n) Shown(f, "lblQuestion" & n)).ToList()
            Dim asked = slots.Select(Function(q) q.Text).ToList()
            Click(f.chkAuto)

            f.btnShowAnswers.PerformClick()
            ' Each asked text loses its last character, the mark, and gains the answer, so "3 + 4
            ' = ?" with answer 7 is expected to read "3 + 4 = 7".
            Assert.Equal(asked.Select(Function(q, i) q.Substring(0, q.Length - 1) & answers(i)), slots.Select(Function(q) q.Text))
            Assert.All(slots, Sub(q) Assert.Equal(Color.Red, q.ForeColor))
            Assert.All(Enumerable.Range(1, 18), Sub(n) Assert.True(Board(f, n).Visible))
            Assert.Equal("Hide Answers", f.btnShowAnswers.Text)
            Assert.False(f.btnNext.Enabled)
            Assert.False(f.chkAuto.Enabled)
            Assert.False(f.chkAuto.Checked)

            f.btnShowAnswers.PerformClick()
            Assert.Equal(asked, slots.Select(Function(q) q.Text))
            Assert.All(slots, Sub(q) Assert.Equal(Color.Yellow, q.ForeColor))
            Assert.All(Enumerable.Range(1, 18), Sub(n) Assert.False(Board(f, n).Visible))
            Assert.Equal("Show Answers", f.btnShowAnswers.Text)
            Assert.True(f.btnNext.Enabled)
            Assert.True(f.chkAuto.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ShowAnswersPutsEquationAnswersBesideTheQuestionsAndHideHidesThem()
        Using f = Opened()
            Click(f.chkEquations)
            Click(f.chkSelectAll)
            Dim answers = {Ask(f), Ask(f)}

            f.btnShowAnswers.PerformClick()
            ' answers(n - 1) pairs the zero-based array with the one-based labels lblx1 and lblx2.
            For n = 1 To 2
                Assert.True(Shown(f, "lblx" & n).Visible)
                Assert.Equal(CStr(answers(n - 1)), Shown(f, "lblx" & n).Text)
                Assert.Equal(Color.Red, Shown(f, "lblx" & n).ForeColor)
            Next
            f.btnShowAnswers.PerformClick()
            Assert.False(f.lblx1.Visible)
            Assert.False(f.lblx2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ShowAndHideBeforeATopicIsPickedLeaveQuestionDisabled()
        Using f = Opened()
            f.btnShowAnswers.PerformClick()
            f.btnShowAnswers.PerformClick()
            ' With no topic, a click on Question would draw forever.
            Assert.False(f.btnNext.Enabled)
        End Using
    End Sub

End Class
