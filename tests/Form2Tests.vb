''' <summary>
''' Types into the terminal window key by key and checks what goes out under two send and line-end
''' settings.
''' </summary>
<Collection("Geraet")>
Public Class Form2Tests
    <Fact>
    Sub Terminal_SendetZeileUndZeigtAntwort()
        Verbinden()
        Fenster.Forms.Form1.Terminal.PerformClick()
        With Fenster.Forms.Form2
            .SendTrigger.Text = "Send with Ret"
            .CrDef.Text = "Ret = LF"
            .Clear_RxD.PerformClick()
            ' Taste raises OnKeyPress for each character, and with Ret = LF the closing CR is
            ' expected to go out as one line feed.
            For Each Zeichen In "ab" & vbCr
                Taste(.Term, "OnKeyPress", New KeyPressEventArgs(Zeichen))
            Next
            Geraet.Erwarte("ab\n")
            Geraet.Warte(Function() .Term.Text.Contains("ab"), "Antwort im Terminal")
            .Clear_RxD.PerformClick()
            Assert.Equal("", .Term.Text)
        End With
    End Sub

    <Fact>
    Sub Terminal_SendetSofortMitCrLf()
        Verbinden()
        Fenster.Forms.Form1.Terminal.PerformClick()
        With Fenster.Forms.Form2
            .SendTrigger.Text = "Send immed."
            .CrDef.Text = "Ret = CRLF"
            ' The keys come back to back, within EZ3Sim's 100 ms read timeout, so x and CR LF
            ' print as one command.
            For Each Zeichen In "x" & vbCr
                Taste(.Term, "OnKeyPress", New KeyPressEventArgs(Zeichen))
            Next
        End With
        Geraet.Erwarte("x\r\n")
    End Sub
End Class
