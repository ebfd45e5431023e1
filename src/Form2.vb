''' <summary>
''' Provides a serial terminal window that writes keystrokes typed into Term to the port held by
''' Form1. Depending on SendTrigger, keys are either collected in EingabeText and written as one
''' string on Return, or written one at a time as typed. CrDef decides whether Return goes out as
''' LF, CRLF or a bare CR. When the port is closed, nothing is sent and Form1's system monitor shows
''' a message instead.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Keys typed since the last Return in buffered mode; reset to empty after each write.
    ''' </summary>
    Public EingabeText As String
    Public SendFlag As Boolean = False
    Public ShowControlsFlag As Boolean = False

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CrDef.Text = "Ret = LF"
        SendTrigger.Text = "Send with Ret"
    End Sub
    Private Sub SendTrigger_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SendTrigger.SelectedIndexChanged

        ' Any other text leaves SendFlag unchanged.
        Select Case SendTrigger.Text
            Case "Send with Ret"
                SendFlag = False
            Case "Send immed."
                SendFlag = True
        End Select

    End Sub

    Private Sub Term_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Term.KeyPress

        If Form1.mySerialPort.IsOpen Then
            If SendTrigger.Text = "Send with Ret" Then
                Select Case e.KeyChar
                    Case vbBack
                        ' Backspace is ignored when the buffer is empty.
                        If Not String.IsNullOrEmpty(EingabeText) Then
                            EingabeText = EingabeText.Substring(0, EingabeText.Length - 1)
                        End If
                    ' The CR is appended first, then converted: a buffer "AT" goes out as "AT"+LF
                    ' under "Ret = LF", "AT"+CRLF under "Ret = CRLF", and "AT"+CR otherwise.
                    Case vbCr
                        EingabeText &= e.KeyChar
                        If CrDef.Text = "Ret = LF" Then
                            EingabeText = Replace(EingabeText, vbCr, vbLf)
                        End If
                        If CrDef.Text = "Ret = CRLF" Then
                            EingabeText = Replace(EingabeText, vbCr, vbCrLf)
                        End If
                        Form1.mySerialPort.Write(EingabeText)
                        EingabeText = ""
                    Case Else
                        EingabeText &= e.KeyChar
                End Select
            Else
                ' Immediate mode has no buffer, so Backspace is written to the port as a character
                ' too.
                Select Case CrDef.Text
                    Case "Ret = CRLF"
                        Form1.mySerialPort.Write(Replace(e.KeyChar, vbCr, vbCrLf))
                    Case "Ret = LF"
                        Form1.mySerialPort.Write(Replace(e.KeyChar, vbCr, vbLf))
                    Case Else
                        Form1.mySerialPort.Write(e.KeyChar)
                End Select
            End If
        Else
            ' The keystroke is neither sent nor buffered.
            Form1.SysMonitor.Text = "" 'löschen des Systemmonitors
            Form1.SysMonitor.Text = "Kein Kommandostring vorhanden oder Port nicht geöffnet"
        End If
    End Sub
    Private Sub Clear_RxD_Click(sender As Object, e As EventArgs) Handles Clear_RxD.Click
        Term.Clear()
    End Sub

    Private Sub FontRxD_Apply(sender As Object, e As EventArgs) Handles FontRxD.Apply
        Term.Font = FontRxD.Font
    End Sub

    Private Sub TermFont_Click(sender As Object, e As EventArgs) Handles TermFont.Click
        FontRxD.ShowColor = True
        FontRxD.Font = Term.Font
        FontRxD.Color = Term.ForeColor
        ' Cancel keeps the old font and color.
        If FontRxD.ShowDialog <> DialogResult.Cancel Then
            Term.Font = FontRxD.Font
            Term.ForeColor = FontRxD.Color
        End If
    End Sub

End Class
