Public Class Form10

    Private Sub Form10_KeyDown(sender As Object, e As KeyEventArgs) Handles Passwort.KeyDown
        Select Case e.KeyData
            Case Keys.Enter
                Form1.PassLevel = Passwort.Text
                Me.Visible = False
        End Select

        Select Case Passwort.Text
            Case "Developer"
                Form1.PLevel.Text = "3"
            Case "Expert"
                Form1.PLevel.Text = "2"
            Case Else
                Form1.PLevel.Text = "1"
        End Select
        Form1.EnablePass(Form1.PLevel.Text)
    End Sub

    Private Sub Passwort_TextChanged(sender As Object, e As EventArgs) Handles Passwort.TextChanged

    End Sub
End Class
