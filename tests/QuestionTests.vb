''' <summary>
''' Checks what Question writes into the numbered question slots and which board number turns red,
''' by ticking a topic and form boxes through Ui and then working the answer out again from the
''' shown text. EachFormAlone ticks one form box at a time, so slot n holds a question of form n.
''' The per-topic tests then check each answer against that question's own numbers.
''' </summary>
Public Class QuestionTests

    <Fact>
    Public Sub QuestionFillsTheNextSlotAndMarksItsAnswerOnTheBoard()
        Using f = Opened()
            Click(f.chkEquations)
            Click(f.chkSelectAll)
            Ask(f)
            Assert.NotEqual("", f.lblQuestion1.Text)
            Assert.Equal("", f.lblQuestion2.Text)
            Ask(f)
            Assert.NotEqual("", f.lblQuestion2.Text)
        End Using
    End Sub

    ''' <summary>Each form alone in turn: form n fills slot n, with the power mark that fits it.</summary>
    Private Iterator Function EachFormAlone(f As Form1, topic As CheckBox, powers As String, Optional neg As Boolean = False) As IEnumerable(Of (Slot As Integer, Answer As Integer, Question As String))
        Click(topic)
        If neg Then Click(f.chkAllowNegative)
        For n = 1 To 10
            TickOnly(f, n)
            Dim answer = Ask(f)
            ' After asking, form box n must still be the only one ticked.
            Assert.Equal({n}, Enumerable.Range(1, 10).Where(Function(i) FormBox(f, i).Checked))
            ' powers holds one digit per form, and digit n is the power slot n must show; with
            ' "1111212123", form 5 shows a squared x and form 10 a cubed one.
            Assert.Equal(CInt(powers(n - 1).ToString()), Power(f, n))
            Yield (n, answer, Shown(f, "lblQuestion" & n).Text)
        Next
    End Function

    <Fact>
    Public Sub EverySubstituteFormGivesTheAnswerAtTheShownX()
        Using f = Opened()
            ' With neg ticked the shown x may be zero or negative, and putting it into the left
            ' side must give the answer to nine places.
            For Each q In EachFormAlone(f, f.chkSubstitute, "1111212123", neg:=True)
                Assert.EndsWith(" = ?", q.Question)
                Assert.Equal(q.Answer, LeftSide(q.Question, Power(f, q.Slot), ShownX(f, q.Slot)), 9)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EveryEquationIsSolvedByTheAnswer()
        Using f = Opened()
            For Each q In EachFormAlone(f, f.chkEquations, "1111112223")
                ' The right side is the number after "="; putting the answer in as x must make the
                ' left side equal it.
                Dim y = Double.Parse(q.Question.Split("="c)(1), CultureInfo.InvariantCulture)
                Assert.Equal(y, LeftSide(q.Question, Power(f, q.Slot), q.Answer), 9)
                ' Equations ask for x, so their "x =" label stays hidden.
                Assert.False(Shown(f, "lblx" & q.Slot).Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EveryPercentGivesTheAnswer()
        Using f = Opened()
            For Each q In EachFormAlone(f, f.chkPercentage, "1111111111")
                ' n holds every number in the question in reading order; for "25% of 80" the first
                ' branch needs the answer 20.
                Dim n = Regex.Matches(q.Question, "[\d.]+").Cast(Of Match)().Select(Function(m) Double.Parse(m.Value, CultureInfo.InvariantCulture)).ToArray()
                ' Questions that say increase or decrease use a sign of -1 for a decrease and 1
                ' otherwise.
                Dim change = If(q.Question.Contains("ecrease"), -1, 1)
                If q.Question.Contains("% of ") Then
                    Assert.Equal(q.Answer, n(0) * n(1) / 100, 9)
                ElseIf q.Question.StartsWith("x ") Then
                    ' In the reverse form, n(1) is the end value, and changing the answer by n(0)
                    ' percent must reach it.
                    Assert.Equal(n(1), q.Answer * (1 + change * n(0) / 100), 9)
                Else
                    ' The general forms show the start value to two decimals, and the answer
                    ' holds to that rounding.
                    Dim rounding = If(q.Question.Contains("."), 0.005 * (1 + change * n(1) / 100), 0)
                    ' For a 10% increase with a decimal start value, the bound is 0.005 × 1.1 =
                    ' 0.0055, widened by 1e-9 for floating error.
                    Assert.InRange(n(0) * (1 + change * n(1) / 100) - q.Answer, -rounding - 0.000000001, rounding + 0.000000001)
                End If
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WithoutNegEveryShownXIsPositiveAndWithNegABxGoesBelowOne()
        Using f = Opened()
            Click(f.chkSubstitute)
            Click(f.chkSelectAll)
            ' With every form ticked and no neg, each of the 18 shown x values must be at least 1.
            For n = 1 To 18
                Ask(f)
                Assert.True(ShownX(f, n) >= 1, Shown(f, "lblx" & n).Text)
            Next
        End Using
        Using f = Opened()
            Click(f.chkSubstitute)
            Click(f.chkAllowNegative)
            ' Form 6 alone with neg allowed; over 18 questions, at least one shown x must be 0 or
            ' below.
            TickOnly(f, 6)
            For n = 1 To 18
                Ask(f)
            Next
            Assert.Contains(Enumerable.Range(1, 18), Function(n) ShownX(f, n) <= 0)
        End Using
    End Sub

    <Fact>
    Public Sub QuestionWithNoFormTickedTicksFormsOneToFourAndStillAsks()
        Using f = Opened()
            Click(f.chkEquations)
            Ask(f)
            Assert.NotEqual("", f.lblQuestion1.Text)
            ' Forms 1 to 4 end up ticked, read as ten 0/1 digits in box order.
            Assert.Equal("1111000000", String.Concat(Enumerable.Range(1, 10).Select(Function(n) If(FormBox(f, n).Checked, "1", "0"))))
        End Using
    End Sub

    <Fact>
    Public Sub EighteenQuestionsCallEachAnswerOnceThenHideTheControls()
        Using f = Opened()
            Click(f.chkEquations)
            Click(f.chkSelectAll)
            ' Sorting the 18 answers must give 1 to 18, so each board number is called exactly
            ' once.
            Dim answers = Enumerable.Range(1, 18).Select(Function(n) Ask(f)).ToList()

            Assert.Equal(Enumerable.Range(1, 18), answers.OrderBy(Function(a) a))
            Dim hidden As Control() = {f.btnNext, f.chkAuto, f.ScrTime, f.lblTime, f.chkEquations, f.chkSubstitute, f.chkPercentage, f.chkSelectAll,
                                       f.chkAllowNegative, f.lblsquared1, f.lblsquared2, f.lblsquared3, f.lblSquared4, f.lblcubed}
            ' After the last number, all these controls and the ten form boxes are hidden and the
            ' timer is stopped.
            Assert.All(hidden.Concat(Enumerable.Range(1, 10).Select(Function(n) FormBox(f, n))), Sub(c) Assert.False(c.Visible, c.Name))
            Assert.False(f.Timer1.Enabled)
        End Using
    End Sub

End Class
