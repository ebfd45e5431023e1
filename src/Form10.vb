''' <summary>
''' Turns text typed into the Passwort box into an access level on Form1. Pressing Enter stores the
''' text in Form1.PassLevel, hides this form, derives a PBKDF2 hash of it with Salz, maps the hash
''' to level 3, 2 or 1 in PLevel, and then hands that level to Form1.EnablePass.
''' </summary>
Public Class Form10
    ''' <summary>
    ''' Salt of the PBKDF2 hashes that the passwords are compared by; the passwords are not kept.
    ''' </summary>
    Private ReadOnly Salz As Byte() = Convert.FromBase64String("0y6H9TWmvb/EI5wFAbzSnQ==")

    Private Sub Passwort_KeyDown(sender As Object, e As KeyEventArgs) Handles Passwort.KeyDown
        ' Only Enter goes on; every other key leaves at once, so no hashing or level change
        ' happens while typing.
        Select Case e.KeyData
            Case Keys.Enter
                Form1.PassLevel = Passwort.Text
                Me.Visible = False
            Case Else
                Exit Sub
        End Select

        ' The derivation uses 10000 iterations and 20 bytes, Base64-encoded; the text must hash to
        ' one of the two stored strings exactly, and anything else falls to level 1.
        Select Case Convert.ToBase64String(New Security.Cryptography.Rfc2898DeriveBytes(Passwort.Text, Salz, 10000).GetBytes(20))
            Case "gI3HgXn9c5k2+ZCBOJxTNwtcBtM="
                Form1.PLevel.Text = "3"
            Case "A53/ooR/OEUIYsGFMT8nJFgPrpI="
                Form1.PLevel.Text = "2"
            Case Else
                Form1.PLevel.Text = "1"
        End Select
        Form1.EnablePass(Form1.PLevel.Text)
    End Sub

    Private Sub Passwort_TextChanged(sender As Object, e As EventArgs) Handles Passwort.TextChanged

    End Sub
End Class
