''' <summary>
''' Checks the Konfigurator's commands: the SV controller's settings and teach, and a light module's
''' eight inputs written and then read back from EZ3Sim's stored settings.
''' </summary>
<Collection("Geraet")>
Public Class KonfiguratorTests
    <Fact>
    Sub SVController_SendetEinstellungUndTeach()
        Verbinden()
        Anmelden("Expert")
        Fenster.Forms.Form1.KonfigStart.PerformClick()
        With Fenster.Forms.Konfigurator
            .TabControl1.SelectedTab = .TabPage2
            .SVC_Adresse.Value = 7
            .SVC_Hysterese.Value = 12
            For Kreis = 1 To 8
                ' Kreis Mod 4 gives indices 1, 2, 3, 0, 1 and so on, so each f command carries the
                ' circuit and that index; for example, circuit 4 gives f40.
                CType(.Controls.Find("EST" & Kreis, True)(0), ComboBox).SelectedIndex = Kreis Mod 4
            Next
            .SVC_Send.PerformClick()
            Geraet.Erwarte("\n007f11", "\n007f22", "\n007f33", "\n007f40", "\n007f51", "\n007f62", "\n007f73", "\n007f80", "\n007Y12")
            .SVC_Teach.PerformClick()
            Geraet.Erwarte("\n007PTE")
            .SVC_Beenden.PerformClick()
            Geraet.Erwarte("\x18")
        End With
    End Sub

    <Fact>
    Sub LSM_SpeichernUndLaden()
        Verbinden()
        Anmelden("Expert")
        Fenster.Forms.Form1.KonfigStart.PerformClick()
        With Fenster.Forms.Konfigurator
            .ModulAdresse.Text = "LM3"
            .Aktor1.SelectedIndex = 2
            .RB_Adresse1.Checked = True
            .Adresse1.Value = 42
            .Funktion2.SelectedIndex = 4
            .RB_ALL2.Checked = True
            .Gruppe3.Value = 7
            ' Expected lines: input 1 has actuator digit 3 (index 2), function 1 and address 42 as
            ' 042; input 2 has function 5 and ALL; input 3 has group 7 as G07; the rest keep the
            ' defaults 11G01.
            .SetConfig.PerformClick()
            .LSM_Beenden.PerformClick()
        End With
        Geraet.Erwarte("\nLM3KLSM131042", "\nLM3KLSM215ALL", "\nLM3KLSM311G07", "\nLM3KLSM411G01",
                       "\nLM3KLSM511G01", "\nLM3KLSM611G01", "\nLM3KLSM711G01", "\nLM3KLSM811G01", "\x18")

        Fenster.Forms.Form1.KonfigStart.PerformClick()
        With Fenster.Forms.Konfigurator
            .ModulAdresse.Text = "LM3"
            ' GetConfig is expected to send LM3K=. EZ3Sim answers with the eight stored lines, and
            ' Antwort maps LSM131042 back to actuator index 2, function index 0 and address 42.
            .GetConfig.PerformClick()
            Geraet.Warte(Function() Fenster.Forms.Form1.SysMonitor.Text = "LSM-Konfiguration empfangen", "LSM-Konfiguration")
            ' Antwort closes the progress window Form4 at input 8, when it reports that the
            ' configuration was received.
            Assert.Empty(Application.OpenForms.OfType(Of EZ3_Tool.Form4))
            Assert.Equal({2, 0, 0, 0}, {.Aktor1.SelectedIndex, .Funktion1.SelectedIndex, .Aktor2.SelectedIndex, .Aktor3.SelectedIndex})
            Assert.Equal(4, .Funktion2.SelectedIndex)
            Assert.True(.RB_Adresse1.Checked And .Adresse1.Visible And Not .Gruppe1.Visible)
            Assert.Equal(42D, .Adresse1.Value)
            Assert.True(.RB_ALL2.Checked And .ALL2.Visible And Not .Gruppe2.Visible)
            Assert.True(.RB_Gruppe3.Checked And .Gruppe3.Visible And Not .Adresse3.Visible)
            Assert.Equal(7D, .Gruppe3.Value)
        End With
        Geraet.Erwarte("\nLM3K=")
    End Sub
End Class
