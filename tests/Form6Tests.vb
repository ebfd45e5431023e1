''' <summary>
''' Opens the Z-Monitor, which only Developer level enables, and checks that generating 5 devices
''' sends dlgen 1 5.
''' </summary>
<Collection("Geraet")>
Public Class Form6Tests
    <Fact>
    Sub ZMonitor_ErzeugtGeraete()
        Verbinden()
        Anmelden("Developer")
        Fenster.Forms.Form1.ZMonitor.PerformClick()
        Fenster.Forms.Form6.AG.Value = 5
        Fenster.Forms.Form6.AG_Erz.PerformClick()
        Geraet.Erwarte("dlgen 1 5\n")
        Assert.Equal("5 Geräte erzeugt", Fenster.Forms.Form1.SysMonitor.Text)
    End Sub
End Class
