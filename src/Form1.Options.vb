' Sets up the practice options on the form: a mode is picked with one of three mode boxes
' (chkEquations, chkSubstitute, chkPercentage), and the ten chk1–chk10 captions are relabelled to
' suit that mode. chkSelectAll ticks or clears all ten option boxes at once. Timer1 counts lblTime
' down once per tick. When auto mode is on and the count runs out, it calls btnNext_Click and
' restarts the count from ScrTime, so the slider sets both the first and every later countdown.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub lbltwo7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbltwo7.Click

    End Sub

    Private Sub lbltwo17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbltwo17.Click

    End Sub

    Private Sub chkSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        ' Clearing chkSelectAll clears all ten boxes, and Exit Sub stops the code below from
        ' ticking them again.
        If chkSelectAll.Checked = False Then

            chk1.Checked = False
            chk2.Checked = False
            chk3.Checked = False
            chk4.Checked = False
            chk5.Checked = False
            chk6.Checked = False
            chk7.Checked = False
            chk8.Checked = False
            chk9.Checked = False
            chk10.Checked = False


            Exit Sub
        End If

        chk1.Checked = True
        chk2.Checked = True
        chk3.Checked = True
        chk4.Checked = True
        chk5.Checked = True
        chk6.Checked = True
        chk7.Checked = True
        chk8.Checked = True
        chk9.Checked = True
        chk10.Checked = True


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' lblTime holds the remaining count as text and is parsed with Val, so any non-numeric
        ' text counts as 0 and shows -1 after one tick.
        lblTime.Text = Format(Val(lblTime.Text) - 1, "")
        ' Example: "1" becomes "0" on one tick, which is not below zero. The next tick gives -1,
        ' which is reset to "0". Zero therefore stays on screen for one full tick before anything
        ' happens.
        If Val(lblTime.Text) < 0 Then
            lblTime.Text = "0"
            If chkAuto.Checked = True Then
                ' The click handler is called directly, so auto-advance runs the same code as
                ' pressing btnNext.
                btnNext_Click(sender, e)
                ' Without auto mode the label stays at "0": each later tick goes to -1 and is set
                ' back to "0".
                lblTime.Text = Format(ScrTime.Value, "")
            End If

        End If
    End Sub



    Private Sub ScrTime_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrTime.Scroll
        lblTime.Text = Format(ScrTime.Value, "")
    End Sub


    Private Sub chkEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEquations.Click
        ' Each mode handler ticks its own box, clears and hides the other two mode boxes, and
        ' rewrites the chk1–chk10 captions. The meaning of each option box depends on which mode
        ' was picked.
        btnNext.Enabled = True
        chkSubstitute.Checked = False
        chkSubstitute.Visible = False
        chkEquations.Checked = True
        chkPercentage.Checked = False
        chkPercentage.Visible = False
        chkAllowNegative.Checked = False
        chkAllowNegative.Visible = False
        chk1.Text = "+ -"
        chk2.Text = "x /"
        chk3.Text = "ax+-b=y"
        chk4.Text = "a(x+-b)=y"
        chk5.Text = "a/bx=y"
        chk6.Text = "a-bx=y"
        chk7.Text = "ax +-b=y"
        chk8.Text = "ax +-bx+-c=y"
        chk9.Text = "ax +-bx=y"
        chk10.Text = "ax +b=y"

        lblsquared1.Visible = True
        lblsquared2.Visible = True
        lblsquared3.Visible = True
        lblSquared4.Visible = False
        lblcubed.Visible = True
    End Sub



    Private Sub chkSubstitute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSubstitute.Click
        btnNext.Enabled = True
        chkSubstitute.Checked = True
        chkEquations.Checked = False
        chkPercentage.Checked = False
        chkEquations.Visible = False
        chkPercentage.Visible = False
        ' Of the three modes, only substitution shows chkAllowNegative, and it always starts
        ' unchecked here.
        chkAllowNegative.Visible = True
        chkAllowNegative.Checked = False

        chk1.Text = "ax+b"
        chk2.Text = "a(x+b)"
        chk3.Text = "ax-b"
        chk4.Text = "a(x-b)"
        chk5.Text = "ax"
        chk6.Text = "a-bx"
        chk7.Text = "ax +bx"
        chk8.Text = "(ax+b)(cx+d)"
        chk9.Text = "ax +bx+c"
        chk10.Text = "ax +b"

        lblsquared1.Visible = True
        lblsquared2.Visible = True
        lblsquared3.Visible = False
        lblSquared4.Visible = True
        lblcubed.Visible = True


    End Sub


    Private Sub chkPercentage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPercentage.Click
        btnNext.Enabled = True
        chkSubstitute.Checked = False
        chkEquations.Checked = False
        chkSubstitute.Visible = False
        chkEquations.Visible = False
        chkPercentage.Checked = True
        chkAllowNegative.Checked = False
        chkAllowNegative.Visible = False

        lblsquared1.Visible = False
        lblsquared2.Visible = False
        lblsquared3.Visible = False
        lblSquared4.Visible = False
        lblcubed.Visible = False

        chk1.Text = "25,50,75"
        chk2.Text = "10"
        chk3.Text = "mult of 10"
        chk4.Text = "general"
        ' chk6 is set before chk5, but each line sets its own caption, so the order has no effect.
        chk6.Text = "10,50 +"
        chk5.Text = "10,50 -"
        chk7.Text = "general +"
        chk9.Text = "general -"
        chk8.Text = "reverse +"
        chk10.Text = "reverse -"

    End Sub
End Class
