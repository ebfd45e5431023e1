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
                CType(.Controls.Find("EST" & Kreis, True)(0), ComboBox).SelectedIndex = Kreis Mod 4
            Next
            .SVC_Send.PerformClick()
            Geraet.Erwarte("\n007f11", "\n007f22", "\n007f33", "\n007f40", "\n007f51", "\n007f62", "\n007f73", "\n007f80", "\n007Y12")
            .SVC_Teach.PerformClick()
            Geraet.Erwarte("\n007PTE")
        End With
    End Sub
End Class
