' Builds an 18-row practice sheet, one row per call of the Next handler. Each call picks an unused
' answer from 1 to 18, then draws random coefficients until one of ten question forms of the
' chosen topic (substitution, equations or percentages) produces a question whose answer is that
' number. The state kept between calls is count (rows filled so far), Called and Ans (which
' answers are used, and which row each went to), and Topic, which keeps its value when no topic
' box is ticked. The question goes into the row numbered by the new count, and the answer's
' numbered label turns red. Substitution rows also get an x value label, and squared or cubed
' forms get a power label. After the eighteenth row the timer stops and the setup controls are
' hidden.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call adds at most one question. Everything from the draw to the red marking sits inside
    ''' the count &lt; 18 test, and the draw is a GoTo loop on Again that ends only when some branch
    ''' sets Success to 1.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' The mode checks run in this order, so when several boxes are ticked the last one wins:
        ' percentage over equations over substitute. If none is ticked, Topic keeps the value it
        ' held before.
        If chkSubstitute.Checked = True Then
            Topic = 1
        End If

        If chkEquations.Checked = True Then
            Topic = 2
        End If

        If chkPercentage.Checked = True Then
            Topic = 3
        End If

        ' Every call with fewer than 18 rows switches Timer1 back on; only the call that fills the
        ' last row switches it off.
        If count < 18 Then
            Timer1.Enabled = True
        End If

        ' This line runs on every call, even after all 18 rows are filled, so the label always
        ' shows ScrTime's current value.
        lblTime.Text = Format(ScrTime.Value, "")
        PercentageFontChange = 0

        ' NumberOfTries counts every pass through Again on this call, including passes that only
        ' redraw an x that was already called.
        NumberOfTries = 0

        ' ShowPower has to start at 0 on each call, because only some forms set it to 1 further
        ' down and it decides whether the row's power label is shown.
        ShowPower = 0

        ' Once 18 answers have been called, the rest of the handler is skipped, so a click only
        ' updates Topic and the time label.
        If count < 18 Then

Again:

            NumberOfTries = NumberOfTries + 1

            ' After 10000 failed passes, forms 1 to 4 are ticked so the search has more ways to
            ' succeed. For example, equation form 1 and percentage form 2 accept any x. The boxes
            ' stay ticked on screen afterwards.
            If NumberOfTries > 10000 Then
                chk1.Checked = True
                chk2.Checked = True
                chk3.Checked = True
                chk4.Checked = True
            End If



            ' x is the answer to call, from 1 to 18. Called(x) = 1 marks an answer already called,
            ' so drawing repeats until an unused one turns up.
            x = Int(18 * Rnd()) + 1
            ' Each filled row marks exactly one answer and raises count by one, so while count is
            ' below 18 this handler has marked at most 17 answers and a free x remains.
            If Called(x) = 1 Then GoTo Again
            ' FormNumber picks one of ten question forms. A form counts only when the chk box of
            ' its number is ticked, otherwise Success stays 0 and the loop retries.
            FormNumber = Int(10 * Rnd()) + 1  'random selection from 1 to 10  
            ' Success is reset on every pass. A branch sets it to 1 only after building a usable
            ' Question, plus XValue for substitution, so a failed test leaves the loop running.
            Success = 0

            ' The coefficients are whole numbers from 2 to 9: Rnd() is below 1, so Int(8 * Rnd())
            ' ranges from 0 to 7.
            A = Int(8 * Rnd()) + 2
            B = Int(8 * Rnd()) + 2
            C = Int(8 * Rnd()) + 2
            D = Int(8 * Rnd()) + 2

            ' MinSize is set only for substitution. The later w > MinSize tests are strict, so
            ' with negatives off a w of 0 is rejected too.
            If Topic = 1 Then
                If chkAllowNegative.Checked = True Then
                    ' A floor this low lets any negative substitution value through.
                    MinSize = -1000000
                Else
                    MinSize = 0
                End If

            End If

            'substitute ax+b
            If Topic = 1 And FormNumber = 1 And chk1.Checked = True Then
                ' Solves A·w + B = x for w. The question shows the expression and the x label
                ' shows w, so evaluating it gives the chosen answer. Example: x = 11, A = 3, B = 5
                ' gives w = 2, so the row reads 3x + 5 = ? with x = 2.
                w = (x - B) / A
                ' w = Int(w) keeps only whole values to substitute; a fraction sends the loop
                ' round again.
                If ((w = Int(w)) And (w > MinSize)) Then
                    Success = 1
                    Question = Format(A, "") & "x + " & Format(B, "") & " = ?"
                    XValue = Format(w, "")
                End If
            End If

            'equation x = y + a, x = y - a
            If Topic = 2 And FormNumber = 1 And chk1.Checked = True Then
                ' For equations x itself is the solution and y is computed forward from it, so
                ' these forms need no divisibility test. Example: x = 7, A = 3 gives x + 3 = 10.
                If Rnd() < 0.5 Then
                    y = x + A
                    Question = "x + " & Format(A, "") & " = " & Format(y, "")
                Else
                    y = x - A
                    Question = "x - " & Format(A, "") & " = " & Format(y, "")
                End If

                Success = 1
            End If

            'percentage 50 25 75 x 2 4 4/3
            If Topic = 3 And FormNumber = 1 And chk1.Checked = True Then
                ' The 50% case is taken 30% of the time. Otherwise a second draw splits the rest
                ' evenly, 35% each, between 25% and 75%.
                If Rnd() < 0.3 Then
                    Question = "50% of " & Format(2 * x, "")
                    Success = 1
                ElseIf Rnd() < 0.5 Then
                    Question = "25% of " & Format(4 * x, "")
                    Success = 1
                Else
                    ' 75% of w equals x only when w = 4x/3 is whole, which needs x divisible by 3.
                    ' For example, x = 9 gives 75% of 12.
                    w = 4 * x / 3 'part whole x = whole * (part/whole)
                    If w = Int(w) Then
                        Success = 1
                        Question = "75% of " & Format(w, "")
                    End If

                End If

            End If

            'substitute  x/a- b
            If Topic = 1 And FormNumber = 2 And chk2.Checked = True Then
                ' A(w + B) = x gives w = x/A − B, so x must be a multiple of A. Example: x = 12, A
                ' = 4, B = 2 gives w = 1 and the question 4(x + 2) = ?.
                w = (x / A) - B
                If ((w = Int(w)) And (w > MinSize)) Then
                    Success = 1
                    Question = Format(A, "") & "(x + " & Format(B, "") & ") = ?"
                    XValue = Format(w, "")
                End If

            End If

            'for equations x = y/a X = ay
            If Topic = 2 And FormNumber = 2 And chk2.Checked = True Then
                If Rnd() < 0.5 Then
                    y = x / A
                    ' Only a solution with at most one decimal place passes: x = 6, A = 4 gives
                    ' x/4 = 1.5, while x = 7 gives 1.75 and forces a retry. Question is built
                    ' either way, but a retry overwrites it before any success.
                    If 10 * y = Int(10 * y) Then
                        Success = 1
                    End If
                    Question = "x/" & Format(A, "") & " = " & Format(y, "")
                Else
                    y = x * A
                    Question = Format(A, "") & "x = " & Format(y, "")
                    Success = 1
                End If
            End If

            If Topic = 3 And FormNumber = 2 And chk2.Checked = True Then
                ' 10% of 10x is x for every x, so this form never fails.
                Question = "10% of " & Format(10 * x, "")
                Success = 1
            End If

            'substitute  (x+ b)/a
            If Topic = 1 And FormNumber = 3 And chk3.Checked = True Then
                ' A·w − B = x gives w = (x + B)/A. With A = 2, any x can pass for some B of
                ' matching parity.
                w = (x + B) / A
                If ((w = Int(w)) And (w > MinSize)) Then
                    Success = 1
                    Question = Format(A, "") & "x - " & Format(B, "") & " = ?"
                    XValue = Format(w, "")
                End If
            End If

            If Topic = 2 And FormNumber = 3 And chk3.Checked = True Then
                If Rnd() < 0.5 Then
                    y = A * x + B
                    Question = Format(A, "") & "x + " & Format(B, "") & " = " & Format(y, "")
                Else
                    y = A * x - B
                    Question = Format(A, "") & "x - " & Format(B, "") & " = " & Format(y, "")
                End If
                Success = 1
            End If

            'percentage 20% to 90% except 50%
            If Topic = 3 And FormNumber = 3 And chk3.Checked = True Then
                ' Int(8 * Rnd() + 2) is 2 to 9, so y runs from 20 to 90 in steps of 10, and the
                ' test below then drops 50.
                y = 10 * Int(8 * Rnd() + 2) 'random selection from 20% to 90% in 10% intervals  
                If y <> 50 And y <> 10 Then
                    ' 100x/y must be whole. Example: x = 6, y = 30 gives w = 20, so the question
                    ' reads 30% of 20.
                    w = (100 * x) / y
                    If w = Int(w) Then
                        Question = Format(y, "") & "% of " & Format(w, "")
                        Success = 1
                    End If

                End If
            End If

            'substitute  x/a+ b
            If Topic = 1 And FormNumber = 4 And chk4.Checked = True Then
                ' A(w − B) = x gives w = x/A + B, which again needs x to be a multiple of A.
                ' Example: x = 8, A = 4, B = 3 gives w = 5.
                w = (x / A) + B
                If ((w = Int(w)) And (w > MinSize)) Then
                    Success = 1
                    Question = Format(A, "") & "(x - " & Format(B, "") & ") = ?"
                    XValue = Format(w, "")
                End If
            End If

            If Topic = 2 And FormNumber = 4 And chk4.Checked = True Then
                If Rnd() < 0.5 Then
                    ' Example of the plus case: x = 3, A = 2, B = 4 gives 2(x + 4) = 14.
                    y = A * (x + B)
                    Question = Format(A, "") & "(x + " & Format(B, "") & ") = " & Format(y, "")
                Else
                    y = A * (x - B)
                    Question = Format(A, "") & "(x - " & Format(B, "") & ") = " & Format(y, "")
                End If

                Success = 1
            End If


            'percentage 97% 65% etc
            If Topic = 3 And FormNumber = 4 And chk4.Checked = True Then
                ' y runs from 1 to 100. The whole-number test on 100x/y and the exclusion of
                ' multiples of 10 leave only odd percentages. Example: x = 3, y = 25 gives w = 12,
                ' so the question is 25% of 12.
                y = Int(100 * Rnd() + 1) 'random selection from 1% to 100%  
                w = (100 * x) / y
                If w = Int(w) Then
                    If y / 10 <> Int(y / 10) Then
                        Question = Format(y, "") & "% of " & Format(w, "")
                        Success = 1
                    End If
                End If
            End If

            'substitute   sqrt(x/a)
            If Topic = 1 And FormNumber = 5 And chk5.Checked = True Then
                ' A·w² = x gives w = √(x/A). The question text ends in spaces, and the row's power
                ' label is shown after it because ShowPower is set below. Example: x = 18, A = 2
                ' gives w = 3.
                w = Math.Sqrt(x / A)
                If ((w = Int(w)) And (w > MinSize)) Then
                    Success = 1
                    Question = Format(A, "") & "x   = ?"
                    XValue = Format(w, "")
                End If
            End If

            'x = a/bx
            If Topic = 2 And FormNumber = 5 And chk5.Checked = True Then
                'substitute variables letters
                y = A / (B * x)

                ' As in equation form 2, only a y with at most one decimal place passes. Example:
                ' A = 6, B = 3, x = 2 gives 6/(3·2) = 1, shown as 6/3x = 1.
                If 10 * y = Int(10 * y) Then
                    Success = 1
                End If

                Question = Format(A, "") & "/" & Format(B, "") & "x = " & Format(y, "")

            End If

            If Topic = 3 And FormNumber = 5 And chk5.Checked = True Then
                If Rnd() < 0.5 Then
                    ' Decreasing 2x by 50% gives back x, and 2x is always whole, so this half
                    ' always succeeds.
                    w = 2 * x
                    If w = Int(w) Then
                        Question = "Decrease " & Format(w, "") & " by 50%"
                        Success = 1
                    End If
                Else
                    ' Decreasing w by 10% gives 0.9·w = x, so a whole starting value needs x to be
                    ' a multiple of 9.
                    w = x / 0.9
                    If w = Int(w) Then
                        Question = "Decrease " & Format(w, "") & " by 10%"
                        Success = 1
                    End If

                End If
            End If

            'substitute  (a-x)/b
            If Topic = 1 And FormNumber = 6 And chk6.Checked = True Then
                ' A − B·w = x gives w = (A − x)/B. With negatives off w must be above 0, so only
                ' draws where A exceeds x can pass.
                w = (A - x) / B
                If ((w = Int(w)) And (w > MinSize)) Then
                    Success = 1
                    Question = Format(A, "") & " - " & Format(B, "") & "x = ?"
                    XValue = Format(w, "")

                End If
            End If

            'x = a - bx
            If Topic = 2 And FormNumber = 6 And chk6.Checked = True Then
                'substitute variables letters
                y = A - B * x

                ' y is negative whenever B·x exceeds A, so the right-hand side shown can carry a
                ' minus sign.
                Question = Format(A, "") & " - " & Format(B, "") & "x = " & Format(y, "")
                Success = 1

            End If

            If Topic = 3 And FormNumber = 6 And chk6.Checked = True Then
                If Rnd() < 0.5 Then
                    ' Increasing w by 50% gives 1.5·w = x, so x must be a multiple of 3. The 10%
                    ' case below needs x divisible by 11, which among 1 to 18 is only 11.
                    w = x / 1.5
                    If w = Int(w) Then
                        Question = "Increase " & Format(w, "") & " by 50%"
                        Success = 1
                    End If
                Else
                    w = x / 1.1
                    If w = Int(w) Then
                        Question = "Increase " & Format(w, "") & " by 10%"
                        Success = 1
                    End If

                End If
            End If

            'substitute  (+/-sqrt(b*b+4ax) - b) / 2a 
            If Topic = 1 And FormNumber = 7 And chk7.Checked = True Then
                ' The sign chooses one of the two roots of the quadratic at random, and only a
                ' root that comes out whole passes.
                If Rnd() < 0.5 Then
                    PositiveOrNegative = -1
                Else
                    PositiveOrNegative = 1
                End If

                ' Solves A·w² + B·w = x with the quadratic formula. Example: A = 2, B = 3, x = 5
                ' gives √49 = 7 and (7 − 3)/4 = 1, while the negative root (−7 − 3)/4 is not
                ' whole.
                w = (PositiveOrNegative * (((B * B) + (4 * A * x)) ^ 0.5) - B) / (2 * A)
                If ((w = Int(w)) And (w > MinSize)) Then
                    Success = 1
                    Question = Format(A, "") & "x  + " & Format(B, "") & "x = ?"
                    XValue = Format(w, "")

                End If
            End If

            'x = ax + b or x = ax - 
            If Topic = 2 And FormNumber = 7 And chk7.Checked = True Then
                'substitute variables letters
                If Rnd() < 0.5 Then
                    ' A·x² ± B = y. The square is not in the text; it comes from the power label
                    ' shown for form 7.
                    y = A * x * x + B
                    Question = Format(A, "") & "x  + " & Format(B, "") & " = " & Format(y, "")
                Else
                    y = A * x * x - B
                    Question = Format(A, "") & "x  - " & Format(B, "") & " = " & Format(y, "")
                End If
                Success = 1
            End If


            If Topic = 3 And FormNumber = 7 And chk7.Checked = True Then
                ' y runs from 1 to 98. The start value x/(1 + y/100) is shown rounded to two
                ' decimals, so the question's exact answer can differ from x by that rounding.
                ' Example: x = 12, y = 20 shows Increase 10.00 by 20%.
                y = Int(98 * Rnd() + 1) 'random selection from 1% to 98%  
                w = x / (1 + (y / 100))
                Question = "Increase " & Format(w, "###0.00") & " by " & Format(y, "") & "%"
                Success = 1
            End If

            'substitute (ax+b)(cx+d)
            If Topic = 1 And FormNumber = 8 And chk8.Checked = True Then
                If Rnd() < 0.5 Then
                    PositiveOrNegative = -1
                Else
                    PositiveOrNegative = 1
                End If

                ' The branch runs only when x is above C; otherwise w is not computed, Success
                ' stays 0 and the loop retries.
                If x > C Then
                    ' Expanding (A·w + B)(C·w + D) = x gives AC·w² + (BC + AD)·w + (BD − x) = 0,
                    ' solved with the quadratic formula. Example: A = B = C = D = 2, x = 16 gives
                    ' √(64 + 192) = 16 and (16 − 8)/8 = 1.
                    w = (PositiveOrNegative * (((B * C + A * D) ^ 2 + 4 * A * C * (x - B * D)) ^ 0.5) - (B * C + A * D)) / (2 * A * C)
                    If ((w = Int(w)) And (w > MinSize)) Then
                        Success = 1
                        Question = "(" & Format(A, "") & "x+ " & Format(B, "") & ")(" & Format(C, "") & "x+" & Format(D, "") & ") = ?"
                        XValue = Format(w, "")
                    End If

                End If
            End If


            'equation  x =  ax2 + bx + c 
            If Topic = 2 And FormNumber = 8 And chk8.Checked = True Then
                'substitute
                If Rnd() < 0.5 Then
                    ' Two independent draws pick the signs of the x term and the constant, so each
                    ' of the four sign patterns comes up a quarter of the time.
                    If Rnd() < 0.5 Then
                        'substitute variables letters
                        y = A * x * x + B * x + C
                        Question = Format(A, "") & "x  + " & Format(B, "") & "x + " & Format(C, "") & " = " & Format(y, "")
                    Else
                        'substitute variables letters
                        y = A * x * x + B * x - C
                        Question = Format(A, "") & "x  + " & Format(B, "") & "x - " & Format(C, "") & " = " & Format(y, "")

                    End If
                Else
                    If Rnd() < 0.5 Then
                        'substitute variables letters
                        y = A * x * x - B * x + C
                        Question = Format(A, "") & "x  - " & Format(B, "") & "x + " & Format(C, "") & " = " & Format(y, "")
                    Else
                        'substitute variables letters
                        y = A * x * x - B * x - C
                        Question = Format(A, "") & "x  - " & Format(B, "") & "x - " & Format(C, "") & " = " & Format(y, "")

                    End If
                End If
                Success = 1
            End If

            'percentage 97% 65% etc increases
            If Topic = 3 And FormNumber = 8 And chk8.Checked = True Then
                ' Here the question names x and states the result instead of asking for x's value.
                ' Example: x = 10, y = 20 gives x increased by 20% = 12.
                y = Int(98 * Rnd()) + 1  'random selection from 1% to 98%  
                Question = "x increased by " & Format(y, "") & "% = " & Format(x * (1 + (y / 100)), "")
                Success = 1
            End If

            'substitute ax2+bx+c
            If Topic = 1 And FormNumber = 9 And chk9.Checked = True Then
                If Rnd() < 0.5 Then
                    PositiveOrNegative = -1
                Else
                    PositiveOrNegative = 1
                End If

                ' This guard keeps x − C positive, so B² + 4A(x − C) is positive and the square
                ' root below is real.
                If x > C Then
                    ' Solves A·w² + B·w + C = x. Example: A = 2, B = 3, C = 2, x = 7 gives √(9 +
                    ' 40) = 7 and (7 − 3)/4 = 1.
                    w = (PositiveOrNegative * ((B * B + 4 * A * (x - C)) ^ 0.5) - B) / (2 * A)
                    If ((w = Int(w)) And (w > MinSize)) Then
                        Success = 1
                        Question = Format(A, "") & "x  + " & Format(B, "") & "x +" & Format(C, "") & " = ?"
                        XValue = Format(w, "")
                    End If
                End If
            End If

            If Topic = 2 And FormNumber = 9 And chk9.Checked = True Then
                'substitute variables letters
                If Rnd() < 0.5 Then
                    y = A * x * x + B * x
                    Question = Format(A, "") & "x  + " & Format(B, "") & "x = " & Format(y, "")
                Else
                    y = A * x * x - B * x
                    Question = Format(A, "") & "x  - " & Format(B, "") & "x = " & Format(y, "")
                End If
                Success = 1
            End If

            If Topic = 3 And FormNumber = 9 And chk9.Checked = True Then
                y = Int(98 * Rnd() + 1) 'random selection from 1% to 98%  
                ' Decreasing w by y% gives x, so w = x/(1 − y/100), shown to two decimals.
                ' Example: x = 9, y = 10 shows Decrease 10.00 by 10%.
                w = x / (1 - (y / 100))
                Question = "Decrease " & Format(w, "###0.00") & " by " & Format(y, "") & "%"
                Success = 1
            End If

            'substitute ( (x-b)/a )^(1/3)
            If Topic = 1 And FormNumber = 10 And chk10.Checked = True Then
                ' The cube root is taken of the magnitude and the sign put back, because raising a
                ' negative number to 1/3 gives no real result. Example: x = 4, A = 2, B = 2 gives
                ' w = 1, for 2x + 2 = ? with the power label set to 3 below.
                If x < B Then
                    w = -((B - x) / A) ^ (1 / 3)
                Else
                    w = ((x - B) / A) ^ (1 / 3)
                End If
                If ((w = Int(w)) And (w > MinSize)) Then
                    Success = 1
                    Question = Format(A, "") & "x  + " & Format(B, "") & " = ?"
                    XValue = Format(w, "")
                End If
            End If

            ' A·x³ ± B = y. The cube appears only through the power label, whose text is set to 3
            ' further down.
            If Topic = 2 And FormNumber = 10 And chk10.Checked = True Then
                If Rnd() < 0.5 Then
                    'substitute variables letters
                    y = A * x * x * x + B
                    Question = Format(A, "") & "x  + " & Format(B, "") & " = " & Format(y, "")
                Else
                    'substitute variables letters
                    y = A * x * x * x - B
                    Question = Format(A, "") & "x  - " & Format(B, "") & " = " & Format(y, "")
                End If
                Success = 1
            End If

            'percentage 97% 65% etc decreases
            If Topic = 3 And FormNumber = 10 And chk10.Checked = True Then
                y = Int(98 * Rnd()) + 1  'random selection from 1% to 98%  
                ' The mirror of form 8: x is named and the decreased value is given, e.g. x = 10,
                ' y = 20 gives x decreased by 20% = 8.
                Question = "x decreased by " & Format(y, "") & "% = " & Format(x * (1 - (y / 100)), "")
                Success = 1
            End If



            ' Either no branch matched the drawn topic and form, its box was unticked, or its test
            ' failed. Every value, including x, is then drawn afresh.
            If Success = 0 Then GoTo Again


        ' After this increment count is the number of the row this question fills, from 1 to 18.
        count = count + 1

        ' ShowPower = 1 makes the row's power label visible for substitution form 5, equation form
        ' 8, and forms 7, 9 and 10 of both these topics. Substitution form 8 and equation form 5
        ' get no power label.
        If Topic = 1 And FormNumber = 5 Then
            ShowPower = 1
        End If

        If Topic = 2 And FormNumber = 8 Then
            ShowPower = 1
        End If

        If Topic = 1 Or Topic = 2 Then


            If FormNumber = 7 Then
                ShowPower = 1
            End If
            If FormNumber = 9 Then
                ShowPower = 1
            End If

            ' Form 10 is the cube form, so for substitution and equations the power label of this
            ' row gets the text 3. Other forms leave the label's text unchanged here.
            If FormNumber = 10 Then
                ShowPower = 1
                If count = 1 Then

                    lbltwo1.Text = 3
                End If

                If count = 2 Then
                    lbltwo2.Text = 3
                End If


                If count = 3 Then
                    lbltwo3.Text = 3
                End If

                If count = 4 Then
                    lbltwo4.Text = 3
                End If

                If count = 5 Then
                    lbltwo5.Text = 3
                End If

                If count = 6 Then
                    lbltwo6.Text = 3
                End If


                If count = 7 Then
                    lbltwo7.Text = 3
                End If

                If count = 8 Then
                    lbltwo8.Text = 3
                End If

                If count = 9 Then
                    lbltwo9.Text = 3
                End If

                If count = 10 Then
                    lbltwo10.Text = 3
                End If

                If count = 11 Then
                    lbltwo11.Text = 3
                End If

                If count = 12 Then
                    lbltwo12.Text = 3
                End If


                If count = 13 Then
                    lbltwo13.Text = 3
                End If

                If count = 14 Then
                    lbltwo14.Text = 3
                End If

                If count = 15 Then
                    lbltwo15.Text = 3
                End If

                If count = 16 Then
                    lbltwo16.Text = 3
                End If

                If count = 17 Then
                    lbltwo17.Text = 3
                End If

                If count = 18 Then
                    lbltwo18.Text = 3
                End If

            End If
        End If


        ' Each block below fills the row numbered by count with the same steps: question text, the
        ' power label when ShowPower is 1, and, for substitution only, the x value label "x = w,".
        If count = 1 Then
            If Topic = 3 Then
                ' For percentage rows the label's font is rebuilt from its own name and style, at
                ' its current size less PercentageFontChange.
                CurrentSize = lblQuestion1.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion1.Font = New Font(lblQuestion1.Font.Name, CurrentSize, lblQuestion1.Font.Style)
            End If
            lblQuestion1.Text = Question
            If ShowPower = 1 Then
                lbltwo1.Visible = True
            End If
            If Topic = 1 Then
                lblx1.Text = "x = " & XValue & ","
                lblx1.Visible = True
            End If
        End If
        If count = 2 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion2.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion2.Font = New Font(lblQuestion2.Font.Name, CurrentSize, lblQuestion2.Font.Style)
            End If
            lblQuestion2.Text = Question
            If ShowPower = 1 Then
                lbltwo2.Visible = True
            End If
            If Topic = 1 Then
                lblx2.Text = "x = " & XValue & ","
                lblx2.Visible = True
            End If
        End If
        If count = 3 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion3.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion3.Font = New Font(lblQuestion3.Font.Name, CurrentSize, lblQuestion3.Font.Style)
            End If
            lblQuestion3.Text = Question
            If ShowPower = 1 Then
                lbltwo3.Visible = True
            End If
            If Topic = 1 Then
                lblx3.Text = "x = " & XValue & ","
                lblx3.Visible = True
            End If
        End If
        If count = 4 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion4.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion4.Font = New Font(lblQuestion4.Font.Name, CurrentSize, lblQuestion4.Font.Style)
            End If
            lblQuestion4.Text = Question
            If ShowPower = 1 Then
                lbltwo4.Visible = True
            End If
            If Topic = 1 Then
                lblx4.Text = "x = " & XValue & ","
                lblx4.Visible = True
            End If
        End If
        If count = 5 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion5.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion5.Font = New Font(lblQuestion5.Font.Name, CurrentSize, lblQuestion5.Font.Style)
            End If
            lblQuestion5.Text = Question
            If ShowPower = 1 Then
                lbltwo5.Visible = True
            End If
            If Topic = 1 Then
                lblx5.Text = "x = " & XValue & ","
                lblx5.Visible = True
            End If
        End If
        If count = 6 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion6.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion6.Font = New Font(lblQuestion6.Font.Name, CurrentSize, lblQuestion6.Font.Style)
            End If
            lblQuestion6.Text = Question
            If ShowPower = 1 Then
                lbltwo6.Visible = True
            End If
            If Topic = 1 Then
                lblx6.Text = "x = " & XValue & ","
                lblx6.Visible = True
            End If
        End If
        If count = 7 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion7.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion7.Font = New Font(lblQuestion7.Font.Name, CurrentSize, lblQuestion7.Font.Style)
            End If
            lblQuestion7.Text = Question
            If ShowPower = 1 Then
                lbltwo7.Visible = True
            End If
            If Topic = 1 Then
                lblx7.Text = "x = " & XValue & ","
                lblx7.Visible = True
            End If
        End If
        If count = 8 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion8.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion8.Font = New Font(lblQuestion8.Font.Name, CurrentSize, lblQuestion8.Font.Style)
            End If
            lblQuestion8.Text = Question
            If ShowPower = 1 Then
                lbltwo8.Visible = True
            End If
            If Topic = 1 Then
                lblx8.Text = "x = " & XValue & ","
                lblx8.Visible = True
            End If
        End If
        If count = 9 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion9.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion9.Font = New Font(lblQuestion9.Font.Name, CurrentSize, lblQuestion9.Font.Style)
            End If
            lblQuestion9.Text = Question
            If ShowPower = 1 Then
                lbltwo9.Visible = True
            End If
            If Topic = 1 Then
                lblx9.Text = "x = " & XValue & ","
                lblx9.Visible = True
            End If
        End If
        If count = 10 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion10.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion10.Font = New Font(lblQuestion10.Font.Name, CurrentSize, lblQuestion10.Font.Style)
            End If
            lblQuestion10.Text = Question
            If ShowPower = 1 Then
                lbltwo10.Visible = True
            End If
            If Topic = 1 Then
                lblx10.Text = "x = " & XValue & ","
                lblx10.Visible = True
            End If
        End If
        If count = 11 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion11.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion11.Font = New Font(lblQuestion11.Font.Name, CurrentSize, lblQuestion11.Font.Style)
            End If
            lblQuestion11.Text = Question
            If ShowPower = 1 Then
                lbltwo11.Visible = True
            End If
            If Topic = 1 Then
                lblx11.Text = "x = " & XValue & ","
                lblx11.Visible = True
            End If
        End If
        If count = 12 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion12.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion12.Font = New Font(lblQuestion12.Font.Name, CurrentSize, lblQuestion12.Font.Style)
            End If
            lblQuestion12.Text = Question
            If ShowPower = 1 Then
                lbltwo12.Visible = True
            End If
            If Topic = 1 Then
                lblx12.Text = "x = " & XValue & ","
                lblx12.Visible = True
            End If
        End If
        If count = 13 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion13.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion13.Font = New Font(lblQuestion13.Font.Name, CurrentSize, lblQuestion13.Font.Style)
            End If
            lblQuestion13.Text = Question
            If ShowPower = 1 Then
                lbltwo13.Visible = True
            End If
            If Topic = 1 Then
                lblx13.Text = "x = " & XValue & ","
                lblx13.Visible = True
            End If
        End If
        If count = 14 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion14.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion14.Font = New Font(lblQuestion14.Font.Name, CurrentSize, lblQuestion14.Font.Style)
            End If
            lblQuestion14.Text = Question
            If ShowPower = 1 Then
                lbltwo14.Visible = True
            End If
            If Topic = 1 Then
                lblx14.Text = "x = " & XValue & ","
                lblx14.Visible = True
            End If
        End If
        If count = 15 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion15.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion15.Font = New Font(lblQuestion15.Font.Name, CurrentSize, lblQuestion15.Font.Style)
            End If
            lblQuestion15.Text = Question
            If ShowPower = 1 Then
                lbltwo15.Visible = True
            End If
            If Topic = 1 Then
                lblx15.Text = "x = " & XValue & ","
                lblx15.Visible = True
            End If
        End If
        If count = 16 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion16.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion16.Font = New Font(lblQuestion16.Font.Name, CurrentSize, lblQuestion16.Font.Style)
            End If
            lblQuestion16.Text = Question
            If ShowPower = 1 Then
                lbltwo16.Visible = True
            End If
            If Topic = 1 Then
                lblx16.Text = "x = " & XValue & ","
                lblx16.Visible = True
            End If
        End If
        If count = 17 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion17.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion17.Font = New Font(lblQuestion17.Font.Name, CurrentSize, lblQuestion17.Font.Style)
            End If
            lblQuestion17.Text = Question
            If Topic = 1 Then
                lblx17.Text = "x = " & XValue & ","
                lblx17.Visible = True
            End If
            If ShowPower = 1 Then
                lbltwo17.Visible = True
            End If
        End If
        ' Uses >= rather than =, so any count of 18 or more writes this last row. It also switches
        ' Timer1 off, ending the timed run.
        If count >= 18 Then
            If Topic = 3 Then
                CurrentSize = lblQuestion18.Font.SizeInPoints
                CurrentSize = CurrentSize - PercentageFontChange
                lblQuestion18.Font = New Font(lblQuestion18.Font.Name, CurrentSize, lblQuestion18.Font.Style)
            End If
            lblQuestion18.Text = Question
            If ShowPower = 1 Then
                lbltwo18.Visible = True
            End If
            If Topic = 1 Then
                lblx18.Text = "x = " & XValue & ","
                lblx18.Visible = True
            End If
            Timer1.Enabled = False
        End If

        ' Once the eighteenth row is filled, the topic, form, timing and negative-number controls
        ' and the squared and cubed labels are hidden, so the finished sheet can't be
        ' reconfigured.
        If count = 18 Then
            btnNext.Visible = False
            ScrTime.Visible = False
            chkAuto.Visible = False
            chkEquations.Visible = False
            chkSubstitute.Visible = False
            chkPercentage.Visible = False
            chkSelectAll.Visible = False
            chkAllowNegative.Visible = False
            lblTime.Visible = False
            lblsquared1.Visible = False
            lblsquared2.Visible = False
            lblsquared3.Visible = False
            lblSquared4.Visible = False
            lblcubed.Visible = False

            chk1.Visible = False
            chk2.Visible = False
            chk3.Visible = False
            chk4.Visible = False
            chk5.Visible = False
            chk6.Visible = False
            chk7.Visible = False
            chk8.Visible = False
            chk9.Visible = False
            chk10.Visible = False

        End If




        ' Marks the answer as used for later draws and records which answer belongs to row count.
        ' Ans is indexed by row number from 1 to 18.
        Called(x) = 1
        Ans(count) = x

        ' Turns the numbered label of the chosen answer red, so the answers already used stand out
        ' among 1 to 18.
        If x = 1 Then
            lbl01.ForeColor = Color.Red
        End If
        If x = 2 Then
            lbl02.ForeColor = Color.Red
        End If
        If x = 3 Then
            lbl03.ForeColor = Color.Red
        End If
        If x = 4 Then
            lbl04.ForeColor = Color.Red
        End If
        If x = 5 Then
            lbl05.ForeColor = Color.Red
        End If
        If x = 6 Then
            lbl06.ForeColor = Color.Red
        End If
        If x = 7 Then
            lbl07.ForeColor = Color.Red
        End If
        If x = 8 Then
            lbl08.ForeColor = Color.Red
        End If
        If x = 9 Then
            lbl09.ForeColor = Color.Red
        End If
        If x = 10 Then
            lbl10.ForeColor = Color.Red
        End If
        If x = 11 Then
            lbl11.ForeColor = Color.Red
        End If
        If x = 12 Then
            lbl12.ForeColor = Color.Red
        End If
        If x = 13 Then
            lbl13.ForeColor = Color.Red
        End If
        If x = 14 Then
            lbl14.ForeColor = Color.Red
        End If
        If x = 15 Then
            lbl15.ForeColor = Color.Red
        End If
        If x = 16 Then
            lbl16.ForeColor = Color.Red
        End If
        If x = 17 Then
            lbl17.ForeColor = Color.Red
        End If
        If x = 18 Then
            lbl18.ForeColor = Color.Red
        End If

        End If

    End Sub


End Class
