''' <summary>
''' Drives the Expertenmenü through login, address, group and ALL commands and logout, and checks
''' the exact commands EZ3Sim printed. All test classes share one Geraet through the collection, and
''' Verbinden clears its record first.
''' </summary>
<Collection("Geraet")>
Public Class Form11Tests
    <Fact>
    Sub Expertenmenue_LoginBefehleLogout()
        Verbinden()
        Anmelden("Expert")
        Fenster.Forms.Form1.Expertenmenue.PerformClick()
        With Fenster.Forms.Form11
            .EB_LogIn.PerformClick()
            ' The boxes can only be enabled once the echoed term line reaches Form1.Antwort, which
            ' calls Form_Enable; Warte pumps messages so that the Empfang timer ticks.
            Geraet.Warte(Function() .GroupBox1.Enabled And .GroupBox2.Enabled, "Login")
            .Adresse.Checked = True
            .Adressfeld.Value = 7
            .R00.PerformClick()
            .TAus.PerformClick()
            .Gruppe.Checked = True
            .Adressfeld.Value = 5
            .R00.PerformClick()
            .ALL.Checked = True
            .R00.PerformClick()
            .R02.PerformClick()
            .EB_LogOut.PerformClick()
            Geraet.Warte(Function() Not .GroupBox1.Enabled And Not .GroupBox2.Enabled, "Logout")
            .Beenden.PerformClick()
        End With
        Geraet.Erwarte("term\n", "\n007R00", "\n007t00", "\nG05R00", "\nALLR00", "\nALLR02", "\x18")
    End Sub

    <Fact>
    Sub Beenden_MeldetNachLoginAb()
        Verbinden()
        Anmelden("Expert")
        Fenster.Forms.Form1.Expertenmenue.PerformClick()
        With Fenster.Forms.Form11
            .EB_LogIn.PerformClick()
            Geraet.Warte(Function() .GroupBox1.Enabled, "Login")
            .Beenden.PerformClick()
        End With
        ' Beenden after login is expected to send the logout byte on its own.
        Geraet.Erwarte("term\n", "\x18")
    End Sub
End Class
