Public Class SKPermission
    Public Sub SKPerMision(ByVal code As String)
        MainForm.lbllicense.Text = "License : " + code
    End Sub
End Class
