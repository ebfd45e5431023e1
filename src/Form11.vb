' The form is a control panel that turns button clicks into short text commands and passes each to
' Form1.SendCommand. The Adresse, Gruppe and ALL radio buttons pick the target: a three-digit unit
' address, "G" plus a two-digit group number, or the literal "ALL". Their handlers also set the
' address range and which buttons are enabled. Most command handlers read Adressfeld, start the
' command with a line feed, add the target and append a three-character code. Beenden checks
' Form11_Status, which Form1 maintains from the unit's replies, to decide whether to log out
' before closing.
Imports System.IO.Ports

Public Class Form11
    ''' <summary>
    ''' Every handler reloads this from Adressfeld before using it, so it carries nothing from one
    ''' click to the next.
    ''' </summary>
    Dim Adr_Info As Integer = 0
    ''' <summary>
    ''' Only Grp_Click reads GAdr into this.
    ''' </summary>
    Dim Grp_Info As Integer = 0
    ''' <summary>
    ''' Beenden sends the logout byte only while this is "online". Form1 sets "online" when the unit
    ''' answers the login and "offline" when it answers the logout.
    ''' </summary>
    Public Form11_Status As String = ""

    ''' <summary>
    ''' Both group boxes are always switched together, so every button on the form becomes unusable
    ''' or usable at once.
    ''' </summary>
    Sub Form_Disable()
        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
    End Sub
    Sub Form_Enable()
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
    End Sub
    Private Sub EB_LogIn_Click(sender As Object, e As EventArgs) Handles EB_LogIn.Click
        ' The login text is "term" followed by a line feed; Form11_Status is not changed here.
        Form1.SendCommand("term" & vbLf)
        Form1.ListType = "Expert"
    End Sub
    Private Sub EB_LogOut_Click(sender As Object, e As EventArgs) Handles EB_LogOut.Click
        ' Unlike Beenden, this path sends the logout byte whatever Form11_Status holds, and it
        ' first empties Form1's Listtext and Empfangstext.
        Form1.Listtext = ""
        Form1.Empfangstext = ""

        Form1.ListType = "Expert"
        ' Chr(24) is the logout byte, also sent by Beenden when the window closes while still
        ' online.
        Form1.SendCommand(Chr(24))
    End Sub

    ''' <summary>
    ''' Address mode allows 0 to 999, which fits the D3 format; for example, 7 is sent as "007". The
    ''' handler does not test Checked, so it also runs when this button is unchecked.
    ''' </summary>
    Private Sub Adresse_CheckedChanged(sender As Object, e As EventArgs) Handles Adresse.CheckedChanged
        Adressfeld.Maximum = 999
        Adressfeld.Enabled = True
        Status.Enabled = True
        GAdr.Enabled = True
        Grp.Enabled = True
        R01.Enabled = True
        R02.Enabled = True
        R03.Enabled = True
        RLE.Enabled = True
    End Sub

    ''' <summary>
    ''' Group mode caps the field at 99 so that D2 always gives two digits; for example, 5 becomes
    ''' "G05". Status, Grp and R01 to R03 are disabled because their handlers have no group branch.
    ''' </summary>
    Private Sub Gruppe_CheckedChanged(sender As Object, e As EventArgs) Handles Gruppe.CheckedChanged
        Adressfeld.Maximum = 99
        Adressfeld.Enabled = True
        Status.Enabled = False
        GAdr.Enabled = False
        Grp.Enabled = False
        R01.Enabled = False
        R02.Enabled = False
        R03.Enabled = False
        RLE.Enabled = False
    End Sub

    ''' <summary>
    ''' ALL commands carry no address, so Adressfeld is disabled. Its Maximum keeps whatever the
    ''' previous mode set, and handlers still read it but ignore the value.
    ''' </summary>
    Private Sub ALL_CheckedChanged(sender As Object, e As EventArgs) Handles ALL.CheckedChanged
        Adressfeld.Enabled = False
        Status.Enabled = False
        GAdr.Enabled = True
        Grp.Enabled = True
        R01.Enabled = False
        R02.Enabled = True
        R03.Enabled = True
        RLE.Enabled = False
    End Sub

    Private Sub Status_Click(sender As Object, e As EventArgs) Handles Status.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        ' The command always uses the unit address, whatever mode is active; for example, address
        ' 42 gives a line feed plus "042S00".
        Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "S00")
    End Sub

    Private Sub Beenden_Click(sender As Object, e As EventArgs) Handles Beenden.Click
        ' The status is set to offline here without waiting for the unit's reply, because the form
        ' closes right after.
        If Form11_Status = "online" Then   'Wenn noch online
            Form1.ListType = "Expert"
            Form1.SendCommand(Chr(24))
            Form11_Status = "offline"
        End If
        Me.Close()
    End Sub

    Private Sub Grp_Click(sender As Object, e As EventArgs) Handles Grp.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        Grp_Info = Convert.ToInt32(GAdr.Value)

        If Adresse.Checked Then
            ' For example, address 12 and group 3 give "012G03", while ALL mode gives "ALLG03"; in
            ' Gruppe mode nothing is sent.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "G" & Grp_Info.ToString("D2"))
        ElseIf ALL.Checked Then
            Form1.SendCommand(vbLf & "ALLG" & Grp_Info.ToString("D2"))
        End If
    End Sub

    Private Sub DL_Click(sender As Object, e As EventArgs) Handles DL.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        ' This is the three-way pattern shared by most handlers. Adresse uses D3, Gruppe uses "G"
        ' plus D2, and any other state, including none checked, falls through to ALL. For example,
        ' group 5 sends "G05C0D".
        If Adresse.Checked Then
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "C0D")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "C0D")
        Else
            Form1.SendCommand(vbLf & "ALLC0D")
        End If
    End Sub

    Private Sub BL_Click(sender As Object, e As EventArgs) Handles BL.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        If Adresse.Checked Then
            ' Same pattern as DL_Click; only the final letter of the code differs (C0B instead of
            ' C0D).
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "C0B")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "C0B")
        Else
            Form1.SendCommand(vbLf & "ALLC0B")
        End If
    End Sub

    Private Sub R00_Click(sender As Object, e As EventArgs) Handles R00.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)

        If Adresse.Checked Then
            ' Same pattern as the other handlers, with the code R00; unlike R01 to R03, it also
            ' has a group branch.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "R00")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "R00")
        Else
            Form1.SendCommand(vbLf & "ALLR00")
        End If
    End Sub

    Private Sub R01_Click(sender As Object, e As EventArgs) Handles R01.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)

        ' This handler has only two branches, so in Gruppe mode the click sends nothing.
        If Adresse.Checked Then
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "R01")
        ElseIf ALL.Checked Then
            Form1.SendCommand(vbLf & "ALLR01")
        End If
    End Sub

    Private Sub R02_Click(sender As Object, e As EventArgs) Handles R02.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)

        ' Same two-branch shape as R01_Click, with the code R02.
        If Adresse.Checked Then
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "R02")
        ElseIf ALL.Checked Then
            Form1.SendCommand(vbLf & "ALLR02")
        End If
    End Sub

    Private Sub R03_Click(sender As Object, e As EventArgs) Handles R03.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)

        ' Same two-branch shape as R01_Click, with the code R03.
        If Adresse.Checked Then
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "R03")
        ElseIf ALL.Checked Then
            Form1.SendCommand(vbLf & "ALLR03")
        End If
    End Sub

    Private Sub PEin_Click(sender As Object, e As EventArgs) Handles PEin.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)

        If Adresse.Checked Then
            ' The uppercase P here is the only thing that separates this command from PAus_Click's
            ' lowercase p00.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "P00")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "P00")
        Else
            Form1.SendCommand(vbLf & "ALLP00")
        End If
    End Sub

    Private Sub PAus_Click(sender As Object, e As EventArgs) Handles PAus.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)

        If Adresse.Checked Then
            ' A lowercase p marks the counterpart of PEin_Click's P00, so the letter's case must
            ' be kept exactly.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "p00")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "p00")
        Else
            Form1.SendCommand(vbLf & "ALLp00")
        End If
    End Sub

    Private Sub TEin_Click(sender As Object, e As EventArgs) Handles TEin.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)

        If Adresse.Checked Then
            ' The uppercase T is the only thing that separates this command from TAus_Click's t00.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "T00")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "T00")
        Else
            Form1.SendCommand(vbLf & "ALLT00")
        End If
    End Sub

    Private Sub TAus_Click(sender As Object, e As EventArgs) Handles TAus.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        If Adresse.Checked Then
            ' A lowercase t marks the counterpart of TEin_Click's T00, so the case must be kept
            ' exactly.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "t00")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "t00")
        Else
            Form1.SendCommand(vbLf & "ALLt00")
        End If
    End Sub

    Private Sub BlinkenDL_Click(sender As Object, e As EventArgs) Handles BlinkenDL.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)

        If Adresse.Checked Then
            ' The D family uses D00, D02, D03 and D04 across four handlers, which differ only in
            ' these two digits; this one sends D03.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "D03")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "D03")
        Else
            Form1.SendCommand(vbLf & "ALLD03")
        End If
    End Sub
    Private Sub BlinkenNL_Click(sender As Object, e As EventArgs) Handles BlinkenNL.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        If Adresse.Checked Then
            ' Same as BlinkenDL_Click, with D02.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "D02")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "D02")
        Else
            Form1.SendCommand(vbLf & "ALLD02")
        End If
    End Sub
    Private Sub BlinkenTL_Click(sender As Object, e As EventArgs) Handles BlinkenTL.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        If Adresse.Checked Then
            ' Same as BlinkenDL_Click, with D04.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "D04")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "D04")
        Else
            Form1.SendCommand(vbLf & "ALLD04")
        End If
    End Sub
    Private Sub SonderAus_Click(sender As Object, e As EventArgs) Handles SonderAus.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        If Adresse.Checked Then
            ' D00 completes the D family that the Blinken handlers send.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "D00")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "D00")
        Else
            Form1.SendCommand(vbLf & "ALLD00")
        End If
    End Sub

    Private Sub TL_Click(sender As Object, e As EventArgs) Handles TL.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        If Adresse.Checked Then
            ' Same pattern as DL_Click and BL_Click, with the final letter T.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "C0T")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "C0T")
        Else
            Form1.SendCommand(vbLf & "ALLC0T")
        End If
    End Sub

    Private Sub Ein_Click(sender As Object, e As EventArgs) Handles Ein.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        If Adresse.Checked Then
            ' Ein and Aus share the Z0 prefix and differ only in the last letter, E here and A in
            ' Aus_Click.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "Z0E")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "Z0E")
        Else
            Form1.SendCommand(vbLf & "ALLZ0E")
        End If
    End Sub

    Private Sub Aus_Click(sender As Object, e As EventArgs) Handles Aus.Click
        Adr_Info = Convert.ToInt32(Adressfeld.Value)
        If Adresse.Checked Then
            ' Same target choice as Ein_Click, ending in Z0A.
            Form1.SendCommand(vbLf & Adr_Info.ToString("D3") & "Z0A")
        ElseIf Gruppe.Checked Then
            Form1.SendCommand(vbLf & "G" & Adr_Info.ToString("D2") & "Z0A")
        Else
            Form1.SendCommand(vbLf & "ALLZ0A")
        End If
    End Sub

End Class
