''' <summary>
''' A control form that builds short text commands and hands each one to Form1.SendCommand, which
''' does the sending. Three groups of controls (HD, HN and HT) work the same way: a pair of radio
''' buttons chooses between one numeric address and every unit, a percent value becomes a two-digit
''' hex brightness shown in a text box, and the Send and Save buttons read that text and the chosen
''' target when they are clicked. Each command starts with a line feed, followed by either a
''' three-digit address or "ALL", then a code.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' Choosing a single address shows the address selector and hides the HDAll control. The HD_All
    ''' handler does the reverse.
    ''' </summary>
    Private Sub HD_Adr_CheckedChanged(sender As Object, e As EventArgs) Handles HD_Adr.CheckedChanged
        HDAll.Visible = False
        HDAdr.Visible = True
    End Sub

    Private Sub HD_All_CheckedChanged(sender As Object, e As EventArgs) Handles HD_All.CheckedChanged
        HDAll.Visible = True
        HDAdr.Visible = False
    End Sub
    Private Sub HDProzent_ValueChanged(sender As Object, e As EventArgs) Handles HDProzent.ValueChanged
        ' Scales 0–100 % to 0–255, and assigning to Int32 rounds the result. For example, 100
        ' gives 255, shown as "FF".
        Dim Helligkeit As Int32 = HDProzent.Value * 2.55
        ' X2 always gives two hex digits, so results below 16 keep a leading zero.
        HDHex.Text = Helligkeit.ToString("X2")
    End Sub

    ''' <summary>
    ''' Sends the brightness from the HDHex text as it stands, so it only matches HDProzent if the
    ''' text has not been edited since the last value change.
    ''' </summary>
    Private Sub SendHD_Click(sender As Object, e As EventArgs) Handles SendHD.Click
        If HD_Adr.Checked = True Then
            ' D3 pads the address to three digits, so address 5 at 100 % sends line feed +
            ' "005HFF".
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HDAdr.Value).ToString("D3") + "H" + HDHex.Text)
        Else
            ' Sends the same code to every unit with "ALL" in place of the address, for example
            ' line feed + "ALLHFF".
            Form1.SendCommand(ControlChars.Lf + "ALLH" + HDHex.Text)
        End If


    End Sub

    Private Sub HN_Adr_CheckedChanged(sender As Object, e As EventArgs) Handles HN_Adr.CheckedChanged
        HNAll.Visible = False
        HNAdr.Visible = True
    End Sub

    Private Sub HN_All_CheckedChanged(sender As Object, e As EventArgs) Handles HN_All.CheckedChanged
        HNAll.Visible = True
        HNAdr.Visible = False
    End Sub


    Private Sub HNProzent_ValueChanged(sender As Object, e As EventArgs) Handles HNProzent.ValueChanged
        Dim Helligkeit As Int32 = HNProzent.Value * 2.55
        HNHex.Text = Helligkeit.ToString("X2")
    End Sub

    Private Sub SendHN_Click(sender As Object, e As EventArgs) Handles SendHN.Click
        If HN_Adr.Checked = True Then
            ' Uses the same layout as the HD group, with code letter "N".
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HNAdr.Value).ToString("D3") + "N" + HNHex.Text)
        Else
            Form1.SendCommand(ControlChars.Lf + "ALLN" + HNHex.Text)
        End If
    End Sub

    ''' <summary>
    ''' Sends code "R02" with no brightness value, to the target chosen in the HD group.
    ''' </summary>
    Private Sub SaveHD_Click(sender As Object, e As EventArgs) Handles SaveHD.Click
        If HD_Adr.Checked = True Then
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HDAdr.Value).ToString("D3") + "R02")
        Else
            Form1.SendCommand(ControlChars.Lf + "ALLR02")
        End If
    End Sub

    ''' <summary>
    ''' Uses the HN group's address choice and sends the same "R02" code as the other Save buttons.
    ''' </summary>
    Private Sub SaveND_Click(sender As Object, e As EventArgs) Handles SaveND.Click
        If HN_Adr.Checked = True Then
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HNAdr.Value).ToString("D3") + "R02")
        Else
            Form1.SendCommand(ControlChars.Lf + "ALLR02")
        End If
    End Sub

    Private Sub Beenden_Click(sender As Object, e As EventArgs) Handles Beenden.Click
        ' Sends one character with code 24 before the form closes.
        Form1.SendCommand(Chr(24))
        Me.Close()
    End Sub

    Private Sub HT_Adr_CheckedChanged(sender As Object, e As EventArgs) Handles HT_Adr.CheckedChanged
        HTAll.Visible = False
        HTAdr.Visible = True
    End Sub

    Private Sub HT_All_CheckedChanged(sender As Object, e As EventArgs) Handles HT_All.CheckedChanged
        HTAll.Visible = True
        HTAdr.Visible = False
    End Sub

    Private Sub HTProzent_ValueChanged(sender As Object, e As EventArgs) Handles HTProzent.ValueChanged
        ' HTProzent allows 1 %, which gives 3 and the text "03".
        Dim Helligkeit As Int32 = HTProzent.Value * 2.55
        HTHex.Text = Helligkeit.ToString("X2")
    End Sub

    Private Sub SendHT_Click(sender As Object, e As EventArgs) Handles SendHT.Click
        If HT_Adr.Checked = True Then
            ' Uses code letter "L" for the HT group.
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HTAdr.Value).ToString("D3") + "L" + HTHex.Text)
        Else
            Form1.SendCommand(ControlChars.Lf + "ALLL" + HTHex.Text)
        End If
    End Sub

    Private Sub SaveHT_Click(sender As Object, e As EventArgs) Handles SaveHT.Click
        If HT_Adr.Checked = True Then
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HTAdr.Value).ToString("D3") + "R02")
        Else
            Form1.SendCommand(ControlChars.Lf + "ALLR02")
        End If
    End Sub

    ''' <summary>
    ''' The T, D and B buttons all use the HT group's address choice and send "C0" followed by their
    ''' own letter.
    ''' </summary>
    Private Sub TLEin_Click(sender As Object, e As EventArgs) Handles TLEin.Click
        If HT_Adr.Checked = True Then
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HTAdr.Value).ToString("D3") + "C0" + "T")
        Else
            Form1.SendCommand(ControlChars.Lf + "ALLC0T")
        End If
    End Sub

    Private Sub DLEin_Click(sender As Object, e As EventArgs) Handles DLEin.Click
        If HT_Adr.Checked = True Then
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HTAdr.Value).ToString("D3") + "C0" + "D")
        Else
            Form1.SendCommand(ControlChars.Lf + "ALLC0D")
        End If
    End Sub

    Private Sub BLEin_Click(sender As Object, e As EventArgs) Handles BLEin.Click
        If HT_Adr.Checked = True Then
            Form1.SendCommand(ControlChars.Lf + Convert.ToInt32(HTAdr.Value).ToString("D3") + "C0" + "B")
        Else
            Form1.SendCommand(ControlChars.Lf + "ALLC0B")
        End If
    End Sub

End Class
