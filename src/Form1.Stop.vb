' Ends the whole application when the end button is clicked, but only after a Yes/No confirmation.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub lblEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        ' Answering No leaves the program running; Yes reaches End, which stops the process at
        ' once.
        If MsgBox("Do you really want to end the program?", MsgBoxStyle.YesNo, "End of program") = MsgBoxResult.Yes Then
            End
        End If
    End Sub

End Class
