''' <summary>
''' Sends brightness and steady-light commands from the Spezielle Konfiguration, which needs level
''' 2, and checks their coding.
''' </summary>
<Collection("Geraet")>
Public Class Form5Tests
    Private Function Oeffnen() As EZ3_Tool.Form5
        Verbinden()
        Anmelden("Expert")
        Fenster.Forms.Form1.SpezKonfig.PerformClick()
        Return Fenster.Forms.Form5
    End Function

    <Fact>
    Sub Dauerlicht_SendenSpeichernExit()
        Dim Fenster5 = Oeffnen()
        Fenster5.HD_All.Checked = True
        ' 50 % is expected to go out as the hex byte 7F after ALLH.
        Fenster5.HDProzent.Value = 50
        Fenster5.SendHD.PerformClick()
        Fenster5.HD_Adr.Checked = True
        Fenster5.HDAdr.Value = 7
        Fenster5.SaveHD.PerformClick()
        ' Beenden is expected to send the logout byte.
        Fenster5.Beenden.PerformClick()
        Geraet.Erwarte("\nALLH7F", "\n007R02", "\x18")
    End Sub

    <Fact>
    Sub Helligkeit_UnterSechzehnMitZweiStellen()
        Dim Fenster5 = Oeffnen()
        ' 1 % is expected as 03, padded to two hex digits.
        Fenster5.HTProzent.Value = 1
        Assert.Equal("03", Fenster5.HTHex.Text)
        Fenster5.HTAdr.Value = 7
        Fenster5.SendHT.PerformClick()
        Geraet.Erwarte("\n007L03")
    End Sub
End Class
