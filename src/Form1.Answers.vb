' Shows and hides the answers to a set of 18 questions from a single toggle button. Each click
' flips lbl01 to lbl18, then sets the button caption from lbl01's new visibility, and that caption
' picks which of four blocks runs. What those blocks do depends on the class's Topic value and its
' Ans array, read at indices 1 to 18. For Topic 1 the answers are spliced into the question labels
' and recoloured; for Topic 2 or more they go into the separate lblx labels. The hide step undoes
' the show step by arithmetic, so Topic and Ans must not change between the two clicks.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' No flag records whether answers are on. The state lives only in lbl01's visibility and the
    ''' button caption, so both must stay in step with each other and with lbl02 to lbl18 for the
    ''' toggle to keep alternating.
    ''' </summary>
    Private Sub btnShowAnswers_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles btnShowAnswers.Click

        ' Auto is unchecked on every click, in either direction. Enabling it again on hide does
        ' not tick it, so the user has to turn auto-advance back on by hand.
        chkAuto.Checked = False
        ' The caption is read here before it is flipped below, so "Show Answers" means the answers
        ' are about to appear. Next and auto-advance stay disabled for as long as they are shown,
        ' and Next comes back only once a topic has been picked.
        If btnShowAnswers.Text = "Show Answers" Then
            ' While answers are showing, Next cannot be used. The hide step depends on the same
            ' question text and Ans values that were present when the answers were shown.
            btnNext.Enabled = False
            chkAuto.Enabled = False
        Else
            ' Or on Booleans checks all three boxes. If none of the topic boxes is ticked, Next
            ' stays disabled after the answers are hidden.
            btnNext.Enabled = chkSubstitute.Checked Or chkEquations.Checked Or chkPercentage.Checked
            ' The checkbox becomes usable again but stays unticked because of the reset above.
            chkAuto.Enabled = True
        End If

        'This code is used to show all the answers (e.g. 2, 2, 2, 2)
        If lbl01.Visible = True Then lbl01.Visible = False Else lbl01.Visible = True
        ' Each label flips on its own. If any label was out of step with lbl01 before the click,
        ' it stays out of step, because only lbl01 feeds the caption below.
        If lbl02.Visible = True Then lbl02.Visible = False Else lbl02.Visible = True
        If lbl03.Visible = True Then lbl03.Visible = False Else lbl03.Visible = True
        If lbl04.Visible = True Then lbl04.Visible = False Else lbl04.Visible = True
        If lbl05.Visible = True Then lbl05.Visible = False Else lbl05.Visible = True
        If lbl06.Visible = True Then lbl06.Visible = False Else lbl06.Visible = True
        If lbl07.Visible = True Then lbl07.Visible = False Else lbl07.Visible = True
        If lbl08.Visible = True Then lbl08.Visible = False Else lbl08.Visible = True
        If lbl09.Visible = True Then lbl09.Visible = False Else lbl09.Visible = True
        If lbl10.Visible = True Then lbl10.Visible = False Else lbl10.Visible = True
        If lbl11.Visible = True Then lbl11.Visible = False Else lbl11.Visible = True
        If lbl12.Visible = True Then lbl12.Visible = False Else lbl12.Visible = True
        If lbl13.Visible = True Then lbl13.Visible = False Else lbl13.Visible = True
        If lbl14.Visible = True Then lbl14.Visible = False Else lbl14.Visible = True
        If lbl15.Visible = True Then lbl15.Visible = False Else lbl15.Visible = True
        If lbl16.Visible = True Then lbl16.Visible = False Else lbl16.Visible = True
        If lbl17.Visible = True Then lbl17.Visible = False Else lbl17.Visible = True
        If lbl18.Visible = True Then lbl18.Visible = False Else lbl18.Visible = True

        ' From here on the caption holds the new state. "Hide Answers" means the answers were just
        ' revealed, and every block below tests this caption rather than the earlier one.
        If lbl01.Visible = True Then btnShowAnswers.Text = "Hide Answers" Else btnShowAnswers.Text = "Show Answers"

        ' When Topic is 1, the answer is written into the question text itself. Each line drops the
        ' last character of the question, which is expected to be the single placeholder, and
        ' appends the answer. Empty labels are skipped because Mid with a length of -1 would
        ' throw.
        If Topic = 1 And btnShowAnswers.Text = "Hide Answers" Then
            'READ IN VALUES TO COMPARE IN ANS()
            If lblQuestion1.Text <> "" Then lblQuestion1.Text = Mid(lblQuestion1.Text, 1, Len(lblQuestion1.Text) - 1) & Format(Ans(1), "")
            ' An empty format string gives the number in its ordinary form. For example, "5 + 7 =
            ' ?" (9 characters) keeps its first 8 characters, "5 + 7 = ", and becomes "5 + 7 = 12"
            ' when Ans(2) is 12.
            If lblQuestion2.Text <> "" Then lblQuestion2.Text = Mid(lblQuestion2.Text, 1, Len(lblQuestion2.Text) - 1) & Format(Ans(2), "")
            If lblQuestion3.Text <> "" Then lblQuestion3.Text = Mid(lblQuestion3.Text, 1, Len(lblQuestion3.Text) - 1) & Format(Ans(3), "")
            If lblQuestion4.Text <> "" Then lblQuestion4.Text = Mid(lblQuestion4.Text, 1, Len(lblQuestion4.Text) - 1) & Format(Ans(4), "")
            If lblQuestion5.Text <> "" Then lblQuestion5.Text = Mid(lblQuestion5.Text, 1, Len(lblQuestion5.Text) - 1) & Format(Ans(5), "")
            If lblQuestion6.Text <> "" Then lblQuestion6.Text = Mid(lblQuestion6.Text, 1, Len(lblQuestion6.Text) - 1) & Format(Ans(6), "")
            If lblQuestion7.Text <> "" Then lblQuestion7.Text = Mid(lblQuestion7.Text, 1, Len(lblQuestion7.Text) - 1) & Format(Ans(7), "")
            If lblQuestion8.Text <> "" Then lblQuestion8.Text = Mid(lblQuestion8.Text, 1, Len(lblQuestion8.Text) - 1) & Format(Ans(8), "")
            If lblQuestion9.Text <> "" Then lblQuestion9.Text = Mid(lblQuestion9.Text, 1, Len(lblQuestion9.Text) - 1) & Format(Ans(9), "")
            If lblQuestion10.Text <> "" Then lblQuestion10.Text = Mid(lblQuestion10.Text, 1, Len(lblQuestion10.Text) - 1) & Format(Ans(10), "")
            If lblQuestion11.Text <> "" Then lblQuestion11.Text = Mid(lblQuestion11.Text, 1, Len(lblQuestion11.Text) - 1) & Format(Ans(11), "")
            If lblQuestion12.Text <> "" Then lblQuestion12.Text = Mid(lblQuestion12.Text, 1, Len(lblQuestion12.Text) - 1) & Format(Ans(12), "")
            If lblQuestion13.Text <> "" Then lblQuestion13.Text = Mid(lblQuestion13.Text, 1, Len(lblQuestion13.Text) - 1) & Format(Ans(13), "")
            If lblQuestion14.Text <> "" Then lblQuestion14.Text = Mid(lblQuestion14.Text, 1, Len(lblQuestion14.Text) - 1) & Format(Ans(14), "")
            If lblQuestion15.Text <> "" Then lblQuestion15.Text = Mid(lblQuestion15.Text, 1, Len(lblQuestion15.Text) - 1) & Format(Ans(15), "")
            If lblQuestion16.Text <> "" Then lblQuestion16.Text = Mid(lblQuestion16.Text, 1, Len(lblQuestion16.Text) - 1) & Format(Ans(16), "")
            If lblQuestion17.Text <> "" Then lblQuestion17.Text = Mid(lblQuestion17.Text, 1, Len(lblQuestion17.Text) - 1) & Format(Ans(17), "")
            If lblQuestion18.Text <> "" Then lblQuestion18.Text = Mid(lblQuestion18.Text, 1, Len(lblQuestion18.Text) - 1) & Format(Ans(18), "")
            ' Every question label turns red, even one whose text was empty and was left unchanged
            ' above. The hide block turns the same labels yellow, so a colour change here needs a
            ' matching change there.
            lblQuestion1.ForeColor = Color.Red
            lblQuestion2.ForeColor = Color.Red
            lblQuestion3.ForeColor = Color.Red
            lblQuestion4.ForeColor = Color.Red
            lblQuestion5.ForeColor = Color.Red
            lblQuestion6.ForeColor = Color.Red
            lblQuestion7.ForeColor = Color.Red
            lblQuestion8.ForeColor = Color.Red
            lblQuestion9.ForeColor = Color.Red
            lblQuestion10.ForeColor = Color.Red
            lblQuestion11.ForeColor = Color.Red
            lblQuestion12.ForeColor = Color.Red
            lblQuestion13.ForeColor = Color.Red
            lblQuestion14.ForeColor = Color.Red
            lblQuestion15.ForeColor = Color.Red
            lblQuestion16.ForeColor = Color.Red
            lblQuestion17.ForeColor = Color.Red
            lblQuestion18.ForeColor = Color.Red
            ' The lbltwo labels share the colour change but not the text change. Only their colour
            ' marks the answered state.
            lbltwo1.ForeColor = Color.Red
            lbltwo2.ForeColor = Color.Red
            lbltwo3.ForeColor = Color.Red
            lbltwo4.ForeColor = Color.Red
            lbltwo5.ForeColor = Color.Red
            lbltwo6.ForeColor = Color.Red
            lbltwo7.ForeColor = Color.Red
            lbltwo8.ForeColor = Color.Red
            lbltwo9.ForeColor = Color.Red
            lbltwo10.ForeColor = Color.Red
            lbltwo11.ForeColor = Color.Red
            lbltwo12.ForeColor = Color.Red
            lbltwo13.ForeColor = Color.Red
            lbltwo14.ForeColor = Color.Red
            lbltwo15.ForeColor = Color.Red
            lbltwo16.ForeColor = Color.Red
            lbltwo17.ForeColor = Color.Red
            lbltwo18.ForeColor = Color.Red
        End If

        ' Strips the appended answer and puts the "?" back. Int(Ans / 10) + 1 is taken as the
        ' number of characters in the answer. For example, "5 + 7 = 12" (10 characters) with Ans
        ' 12 keeps 10 - 1 - 1 = 8 characters, "5 + 7 = ", and then adds "?". This count matches
        ' the text appended above only for whole answers from 0 to 99. The restore also relies on
        ' Topic and Ans being the same as when the answers were shown.
        If Topic = 1 And btnShowAnswers.Text = "Show Answers" Then
            'RESTORE ORIGINAL VALUES
            If lblQuestion1.Text <> "" Then lblQuestion1.Text = Mid(lblQuestion1.Text, 1, Len(lblQuestion1.Text) - Int(Ans(1) / 10) - 1) & "?"
            ' For a single-digit answer, Int(Ans / 10) is 0, so only one character is removed. For
            ' example, "5 + 2 = 7" (9 characters) with Ans(2) of 7 keeps 8 characters and becomes
            ' "5 + 2 = ?".
            If lblQuestion2.Text <> "" Then lblQuestion2.Text = Mid(lblQuestion2.Text, 1, Len(lblQuestion2.Text) - Int(Ans(2) / 10) - 1) & "?"
            If lblQuestion3.Text <> "" Then lblQuestion3.Text = Mid(lblQuestion3.Text, 1, Len(lblQuestion3.Text) - Int(Ans(3) / 10) - 1) & "?"
            If lblQuestion4.Text <> "" Then lblQuestion4.Text = Mid(lblQuestion4.Text, 1, Len(lblQuestion4.Text) - Int(Ans(4) / 10) - 1) & "?"
            If lblQuestion5.Text <> "" Then lblQuestion5.Text = Mid(lblQuestion5.Text, 1, Len(lblQuestion5.Text) - Int(Ans(5) / 10) - 1) & "?"
            If lblQuestion6.Text <> "" Then lblQuestion6.Text = Mid(lblQuestion6.Text, 1, Len(lblQuestion6.Text) - Int(Ans(6) / 10) - 1) & "?"
            If lblQuestion7.Text <> "" Then lblQuestion7.Text = Mid(lblQuestion7.Text, 1, Len(lblQuestion7.Text) - Int(Ans(7) / 10) - 1) & "?"
            If lblQuestion8.Text <> "" Then lblQuestion8.Text = Mid(lblQuestion8.Text, 1, Len(lblQuestion8.Text) - Int(Ans(8) / 10) - 1) & "?"
            If lblQuestion9.Text <> "" Then lblQuestion9.Text = Mid(lblQuestion9.Text, 1, Len(lblQuestion9.Text) - Int(Ans(9) / 10) - 1) & "?"
            If lblQuestion10.Text <> "" Then lblQuestion10.Text = Mid(lblQuestion10.Text, 1, Len(lblQuestion10.Text) - Int(Ans(10) / 10) - 1) & "?"
            If lblQuestion11.Text <> "" Then lblQuestion11.Text = Mid(lblQuestion11.Text, 1, Len(lblQuestion11.Text) - Int(Ans(11) / 10) - 1) & "?"
            If lblQuestion12.Text <> "" Then lblQuestion12.Text = Mid(lblQuestion12.Text, 1, Len(lblQuestion12.Text) - Int(Ans(12) / 10) - 1) & "?"
            If lblQuestion13.Text <> "" Then lblQuestion13.Text = Mid(lblQuestion13.Text, 1, Len(lblQuestion13.Text) - Int(Ans(13) / 10) - 1) & "?"
            If lblQuestion14.Text <> "" Then lblQuestion14.Text = Mid(lblQuestion14.Text, 1, Len(lblQuestion14.Text) - Int(Ans(14) / 10) - 1) & "?"
            If lblQuestion15.Text <> "" Then lblQuestion15.Text = Mid(lblQuestion15.Text, 1, Len(lblQuestion15.Text) - Int(Ans(15) / 10) - 1) & "?"
            If lblQuestion16.Text <> "" Then lblQuestion16.Text = Mid(lblQuestion16.Text, 1, Len(lblQuestion16.Text) - Int(Ans(16) / 10) - 1) & "?"
            If lblQuestion17.Text <> "" Then lblQuestion17.Text = Mid(lblQuestion17.Text, 1, Len(lblQuestion17.Text) - Int(Ans(17) / 10) - 1) & "?"
            If lblQuestion18.Text <> "" Then lblQuestion18.Text = Mid(lblQuestion18.Text, 1, Len(lblQuestion18.Text) - Int(Ans(18) / 10) - 1) & "?"
            ' Yellow is the colour these labels are given back when the answers are hidden, the
            ' counterpart to the red set above.
            lblQuestion1.ForeColor = Color.Yellow
            lblQuestion2.ForeColor = Color.Yellow
            lblQuestion3.ForeColor = Color.Yellow
            lblQuestion4.ForeColor = Color.Yellow
            lblQuestion5.ForeColor = Color.Yellow
            lblQuestion6.ForeColor = Color.Yellow
            lblQuestion7.ForeColor = Color.Yellow
            lblQuestion8.ForeColor = Color.Yellow
            lblQuestion9.ForeColor = Color.Yellow
            lblQuestion10.ForeColor = Color.Yellow
            lblQuestion11.ForeColor = Color.Yellow
            lblQuestion12.ForeColor = Color.Yellow
            lblQuestion13.ForeColor = Color.Yellow
            lblQuestion14.ForeColor = Color.Yellow
            lblQuestion15.ForeColor = Color.Yellow
            lblQuestion16.ForeColor = Color.Yellow
            lblQuestion17.ForeColor = Color.Yellow
            lblQuestion18.ForeColor = Color.Yellow
            ' The lbltwo labels go back to yellow along with the questions.
            lbltwo1.ForeColor = Color.Yellow
            lbltwo2.ForeColor = Color.Yellow
            lbltwo3.ForeColor = Color.Yellow
            lbltwo4.ForeColor = Color.Yellow
            lbltwo5.ForeColor = Color.Yellow
            lbltwo6.ForeColor = Color.Yellow
            lbltwo7.ForeColor = Color.Yellow
            lbltwo8.ForeColor = Color.Yellow
            lbltwo9.ForeColor = Color.Yellow
            lbltwo10.ForeColor = Color.Yellow
            lbltwo11.ForeColor = Color.Yellow
            lbltwo12.ForeColor = Color.Yellow
            lbltwo13.ForeColor = Color.Yellow
            lbltwo14.ForeColor = Color.Yellow
            lbltwo15.ForeColor = Color.Yellow
            lbltwo16.ForeColor = Color.Yellow
            lbltwo17.ForeColor = Color.Yellow
            lbltwo18.ForeColor = Color.Yellow
        End If

        ' When Topic is 2 or more, the question text is left alone, and each answer goes into its
        ' own lblx label, which is made visible and red. The question labels are not recoloured in
        ' this mode.
        If Topic >= 2 And btnShowAnswers.Text = "Hide Answers" Then
            'READ IN VALUES TO COMPARE IN ANS()
            lblx1.Text = Format(Ans(1), "")
            ' Text is rewritten on every show, so whatever a label held from an earlier set is
            ' replaced by the current Ans value before it becomes visible.
            lblx2.Text = Format(Ans(2), "")
            lblx3.Text = Format(Ans(3), "")
            lblx4.Text = Format(Ans(4), "")
            lblx5.Text = Format(Ans(5), "")
            lblx6.Text = Format(Ans(6), "")
            lblx7.Text = Format(Ans(7), "")
            lblx8.Text = Format(Ans(8), "")
            lblx9.Text = Format(Ans(9), "")
            lblx10.Text = Format(Ans(10), "")
            lblx11.Text = Format(Ans(11), "")
            lblx12.Text = Format(Ans(12), "")
            lblx13.Text = Format(Ans(13), "")
            lblx14.Text = Format(Ans(14), "")
            lblx15.Text = Format(Ans(15), "")
            lblx16.Text = Format(Ans(16), "")
            lblx17.Text = Format(Ans(17), "")
            lblx18.Text = Format(Ans(18), "")
            ' Visibility is set outright rather than flipped, so this block leaves each lblx label
            ' showing even if it was already visible.
            lblx1.Visible = True
            lblx2.Visible = True
            lblx3.Visible = True
            lblx4.Visible = True
            lblx5.Visible = True
            lblx6.Visible = True
            lblx7.Visible = True
            lblx8.Visible = True
            lblx9.Visible = True
            lblx10.Visible = True
            lblx11.Visible = True
            lblx12.Visible = True
            lblx13.Visible = True
            lblx14.Visible = True
            lblx15.Visible = True
            lblx16.Visible = True
            lblx17.Visible = True
            lblx18.Visible = True
            ' Red is set on every show and never reset on hide. It only matters while the labels
            ' are visible.
            lblx1.ForeColor = Color.Red
            lblx2.ForeColor = Color.Red
            lblx3.ForeColor = Color.Red
            lblx4.ForeColor = Color.Red
            lblx5.ForeColor = Color.Red
            lblx6.ForeColor = Color.Red
            lblx7.ForeColor = Color.Red
            lblx8.ForeColor = Color.Red
            lblx9.ForeColor = Color.Red
            lblx10.ForeColor = Color.Red
            lblx11.ForeColor = Color.Red
            lblx12.ForeColor = Color.Red
            lblx13.ForeColor = Color.Red
            lblx14.ForeColor = Color.Red
            lblx15.ForeColor = Color.Red
            lblx16.ForeColor = Color.Red
            lblx17.ForeColor = Color.Red
            lblx18.ForeColor = Color.Red
        End If

        ' If Topic is below 1, neither Topic branch runs, and a click only flips lbl01 to lbl18
        ' and the caption.
        If Topic >= 2 And btnShowAnswers.Text = "Show Answers" Then
            'RESTORE ORIGINAL VALUES
            lblx1.Visible = False
            ' Only visibility is reset. The answer text stays in each lblx label until the next
            ' show overwrites it.
            lblx2.Visible = False
            lblx3.Visible = False
            lblx4.Visible = False
            lblx5.Visible = False
            lblx6.Visible = False
            lblx7.Visible = False
            lblx8.Visible = False
            lblx9.Visible = False
            lblx10.Visible = False
            lblx11.Visible = False
            lblx12.Visible = False
            lblx13.Visible = False
            lblx14.Visible = False
            lblx15.Visible = False
            lblx16.Visible = False
            lblx17.Visible = False
            lblx18.Visible = False
        End If

    End Sub

End Class
