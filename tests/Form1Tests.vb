''' <summary>
''' Checks the main window's access levels, port handling and SendCommand against EZ3Sim.
''' </summary>
<Collection("Geraet")>
Public Class Form1Tests
    <Fact>
    Sub Start_OeffnetNurDasTerminal()
        ' Starten builds a fresh default instance, so Form1_Load runs again and EnablePass(1)
        ' leaves only the terminal enabled.
        Dim Haupt = Starten()
        Assert.Equal("1", Haupt.PLevel.Text)
        Assert.True(Haupt.Terminal.Enabled)
        Assert.False(Haupt.Expertenmenue.Enabled Or Haupt.KonfigStart.Enabled Or Haupt.SpezKonfig.Enabled Or Haupt.ZMonitor.Enabled)
    End Sub

    <Fact>
    Sub Port_OeffnenSendenSchliessen()
        Dim Haupt = Fenster.Forms.Form1
        Haupt.Show()
        If Haupt.mySerialPort.IsOpen Then Haupt.PortOeffnen.PerformClick()
        ' An empty port name makes Open throw, the catch writes the message to SysMonitor, and the
        ' port stays closed.
        Haupt.PortAuswahl.Text = ""
        Haupt.PortOeffnen.PerformClick()
        Assert.False(Haupt.mySerialPort.IsOpen)
        Assert.NotEqual("", Haupt.SysMonitor.Text)

        Verbinden()
        Assert.Equal("Port schließen", Haupt.PortOeffnen.Text)
        Haupt.SendCommand("alarm 0" & vbLf)
        Geraet.Erwarte("alarm 0\n")
        Haupt.SysMonitor.Text = ""
        ' An empty command is refused even on an open port, and so is any command once the port is
        ' closed below.
        Haupt.SendCommand("")
        Assert.Equal("Kein Kommandostring vorhanden oder Port nicht geöffnet", Haupt.SysMonitor.Text)

        Haupt.PortOeffnen.PerformClick()
        Haupt.SysMonitor.Text = ""
        Haupt.SendCommand("alarm 0" & vbLf)
        Assert.Equal("Kein Kommandostring vorhanden oder Port nicht geöffnet", Haupt.SysMonitor.Text)
        ' With no arguments Erwarte asserts that nothing reached EZ3Sim after the port was closed.
        Geraet.Erwarte()
    End Sub

    <Fact>
    Sub Passwort_SetztDieZugriffsebene()
        Dim Haupt = Starten()
        Anmelden("Expert")
        Assert.False(Fenster.Forms.Form10.Visible)
        Assert.Equal("2", Haupt.PLevel.Text)
        Assert.True(Haupt.Expertenmenue.Enabled And Haupt.KonfigStart.Enabled And Haupt.SpezKonfig.Enabled)
        Assert.False(Haupt.ZMonitor.Enabled)
        Anmelden("Developer")
        Assert.True(Haupt.ZMonitor.Enabled)
        ' A lower-case password is expected to fall back to level 1.
        Anmelden("expert")
        Assert.Equal("1", Haupt.PLevel.Text)
        Assert.True(Haupt.Terminal.Enabled)
        Assert.False(Haupt.Expertenmenue.Enabled Or Haupt.KonfigStart.Enabled Or Haupt.SpezKonfig.Enabled Or Haupt.ZMonitor.Enabled)
    End Sub
End Class
