''' <summary>
''' A Windows Forms dialog that turns its controls into text commands and passes each one to
''' Form1.SendCommand. On load it fills eight actor/function rows and the module address with
''' defaults. In each row, three radio buttons choose which of three target inputs is visible: ALL,
''' a group number or a device address. SetConfig sends one command per row, and GetConfig asks for
''' the stored configuration and sets fields on Form1 for the reply. The SVC buttons address a
''' single device by a three-digit number. The close buttons send Chr(24) before the form closes.
''' </summary>
Public Class Konfigurator
    ''' <summary>
    ''' Scratch buffer for SetConfig. Each row starts it again with "=", so nothing from the
    ''' previous row is carried over.
    ''' </summary>
    Private SendeString As String = ""

    Private Sub Konfigurator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs on Load, so the defaults are in place before the user first sees the rows.
        Call Init_LSM()

    End Sub

    ''' <summary>
    ''' Sets each row to "Schalter" / "Dauerlicht EIN/AUS" and the address to "LM1". SetConfig reads
    ''' SelectedIndex, not Text, so these defaults reach the device only through the selection the
    ''' text produces in each control.
    ''' </summary>
    Public Sub Init_LSM()
        Aktor1.Text = "Schalter"
        Aktor2.Text = "Schalter"
        Aktor3.Text = "Schalter"
        Aktor4.Text = "Schalter"
        Aktor5.Text = "Schalter"
        Aktor6.Text = "Schalter"
        Aktor7.Text = "Schalter"
        Aktor8.Text = "Schalter"

        Funktion1.Text = "Dauerlicht EIN/AUS"
        Funktion2.Text = "Dauerlicht EIN/AUS"
        Funktion3.Text = "Dauerlicht EIN/AUS"
        Funktion4.Text = "Dauerlicht EIN/AUS"
        Funktion5.Text = "Dauerlicht EIN/AUS"
        Funktion6.Text = "Dauerlicht EIN/AUS"
        Funktion7.Text = "Dauerlicht EIN/AUS"
        Funktion8.Text = "Dauerlicht EIN/AUS"

        ' This text is the prefix of every LSM command in GetConfig and SetConfig, so by default
        ' those commands go to "LM1" until the user edits it.
        ModulAdresse.Text = "LM1"
    End Sub


    ''' <summary>
    ''' Each of these handlers ignores the button's Checked value and shows exactly one of the row's
    ''' three inputs. Because CheckedChanged also fires for the button being unchecked, the visible
    ''' input matches whichever handler of the row ran last. SetConfig reads the radio buttons, not
    ''' this visibility.
    ''' </summary>
    Private Sub RB_Gruppe1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gruppe1.CheckedChanged
        ALL1.Visible = False
        Gruppe1.Visible = True
        Adresse1.Visible = False

    End Sub

    Private Sub RB_Adresse1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Adresse1.CheckedChanged
        ALL1.Visible = False
        Gruppe1.Visible = False
        Adresse1.Visible = True

    End Sub

    Private Sub RB_ALL1_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ALL1.CheckedChanged
        ALL1.Visible = True
        Gruppe1.Visible = False
        Adresse1.Visible = False


    End Sub
    ''' <summary>
    ''' Rows 2 to 8 repeat the row 1 handlers with their own controls; a new row needs all three
    ''' handlers wired the same way.
    ''' </summary>
    Private Sub RB_Gruppe2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gruppe2.CheckedChanged
        ALL2.Visible = False
        Gruppe2.Visible = True
        Adresse2.Visible = False

    End Sub

    Private Sub RB_Adresse2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Adresse2.CheckedChanged
        ALL2.Visible = False
        Gruppe2.Visible = False
        Adresse2.Visible = True

    End Sub

    Private Sub RB_ALL2_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ALL2.CheckedChanged
        ALL2.Visible = True
        Gruppe2.Visible = False
        Adresse2.Visible = False

    End Sub
    Private Sub RB_Gruppe3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gruppe3.CheckedChanged
        ALL3.Visible = False
        Gruppe3.Visible = True
        Adresse3.Visible = False

    End Sub

    Private Sub RB_Adresse3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Adresse3.CheckedChanged
        ALL3.Visible = False
        Gruppe3.Visible = False
        Adresse3.Visible = True

    End Sub

    Private Sub RB_ALL3_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ALL3.CheckedChanged
        ALL3.Visible = True
        Gruppe3.Visible = False
        Adresse3.Visible = False

    End Sub
    Private Sub RB_Gruppe4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gruppe4.CheckedChanged
        ALL4.Visible = False
        Gruppe4.Visible = True
        Adresse4.Visible = False

    End Sub

    Private Sub RB_Adresse4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Adresse4.CheckedChanged
        ALL4.Visible = False
        Gruppe4.Visible = False
        Adresse4.Visible = True

    End Sub

    Private Sub RB_ALL4_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ALL4.CheckedChanged
        ALL4.Visible = True
        Gruppe4.Visible = False
        Adresse4.Visible = False

    End Sub
    Private Sub RB_Gruppe5_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gruppe5.CheckedChanged
        ALL5.Visible = False
        Gruppe5.Visible = True
        Adresse5.Visible = False

    End Sub

    Private Sub RB_Adresse5_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Adresse5.CheckedChanged
        ALL5.Visible = False
        Gruppe5.Visible = False
        Adresse5.Visible = True

    End Sub

    Private Sub RB_ALL5_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ALL5.CheckedChanged
        ALL5.Visible = True
        Gruppe5.Visible = False
        Adresse5.Visible = False

    End Sub
    Private Sub RB_Gruppe6_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gruppe6.CheckedChanged
        ALL6.Visible = False
        Gruppe6.Visible = True
        Adresse6.Visible = False

    End Sub

    Private Sub RB_Adresse6_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Adresse6.CheckedChanged
        ALL6.Visible = False
        Gruppe6.Visible = False
        Adresse6.Visible = True

    End Sub

    Private Sub RB_ALL6_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ALL6.CheckedChanged
        ALL6.Visible = True
        Gruppe6.Visible = False
        Adresse6.Visible = False

    End Sub
    Private Sub RB_Gruppe7_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gruppe7.CheckedChanged
        ALL7.Visible = False
        Gruppe7.Visible = True
        Adresse7.Visible = False

    End Sub

    Private Sub RB_Adresse7_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Adresse7.CheckedChanged
        ALL7.Visible = False
        Gruppe7.Visible = False
        Adresse7.Visible = True

    End Sub

    Private Sub RB_ALL7_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ALL7.CheckedChanged
        ALL7.Visible = True
        Gruppe7.Visible = False
        Adresse7.Visible = False

    End Sub
    Private Sub RB_Gruppe8_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gruppe8.CheckedChanged
        ALL8.Visible = False
        Gruppe8.Visible = True
        Adresse8.Visible = False

    End Sub

    Private Sub RB_Adresse8_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Adresse8.CheckedChanged
        ALL8.Visible = False
        Gruppe8.Visible = False
        Adresse8.Visible = True

    End Sub

    Private Sub RB_ALL8_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ALL8.CheckedChanged
        ALL8.Visible = True
        Gruppe8.Visible = False
        Adresse8.Visible = False

    End Sub

    ''' <summary>
    ''' Clears Form1's list and receive text so the reply starts from empty. It then sends LF +
    ''' address + "K=", for example "\nLM1K=".
    ''' </summary>
    Private Sub GetConfig_Click(sender As Object, e As EventArgs) Handles GetConfig.Click
        Form1.Listtext = ""
        Form1.Empfangstext = ""

        Form1.SendCommand(vbLf & ModulAdresse.Text & "K=")
        ' ListType is set right after the request goes out. Form1's own code reads it to decide
        ' how the incoming text is handled.
        Form1.ListType = "LM_Konfiguration"
        Form1.SysMonitor.Text = "LSM-Konfiguration angefordert"
    End Sub
    Private Sub SetConfig_Click(sender As Object, e As EventArgs) Handles SetConfig.Click
        ' Builds LF + address + "KLSM" + row digit + actor + function + target. Because "+" binds
        ' tighter than "&", each index is incremented numerically before it is appended, so the
        ' first item sends 1. An index of -1 sends 0, and an index of 9 or more sends two digits.
        ' Example: "LM1", indices 0 and 0, group 3 gives "\nLM1KLSM111G03".
        SendeString = vbLf & ModulAdresse.Text & "KLSM1" & Aktor1.SelectedIndex + 1 & Funktion1.SelectedIndex + 1
        ' Checked in this order: ALL first, then group. The address is the fallback whenever
        ' neither of those is checked.
        If (RB_ALL1.Checked) Then
            SendeString &= "ALL"
        Else
            If (RB_Gruppe1.Checked) Then
                ' Convert.ToInt32 rounds the value to an integer, and "D2" pads it to at least two
                ' digits, so 5 becomes "G05". A value of 100 or more yields three digits, because
                ' D2 only pads and never truncates.
                SendeString &= "G" & Convert.ToInt32(Gruppe1.Value).ToString("D2")
            Else
                ' "D3" pads to at least three digits, so address 7 becomes "007" and the full
                ' example reads "\nLM1KLSM111007".
                SendeString &= Convert.ToInt32(Adresse1.Value).ToString("D3")
            End If
        End If
        ' Each row is sent as its own command, immediately after it is built, in row order 1 to 8.
        Form1.SendCommand(SendeString)

        ' Same layout as row 1; only the row digit "2" and the row 2 controls differ.
        SendeString = vbLf & ModulAdresse.Text & "KLSM2" & Aktor2.SelectedIndex + 1 & Funktion2.SelectedIndex + 1
        If (RB_ALL2.Checked) Then
            SendeString &= "ALL"
        Else
            If (RB_Gruppe2.Checked) Then
                SendeString &= "G" & Convert.ToInt32(Gruppe2.Value).ToString("D2")
            Else
                SendeString &= Convert.ToInt32(Adresse2.Value).ToString("D3")
            End If
        End If

        Form1.SendCommand(SendeString)
        SendeString = vbLf & ModulAdresse.Text & "KLSM3" & Aktor3.SelectedIndex + 1 & Funktion3.SelectedIndex + 1
        If (RB_ALL3.Checked) Then
            SendeString &= "ALL"
        Else
            If (RB_Gruppe3.Checked) Then
                SendeString &= "G" & Convert.ToInt32(Gruppe3.Value).ToString("D2")
            Else
                SendeString &= Convert.ToInt32(Adresse3.Value).ToString("D3")
            End If
        End If
        Form1.SendCommand(SendeString)

        SendeString = vbLf & ModulAdresse.Text & "KLSM4" & Aktor4.SelectedIndex + 1 & Funktion4.SelectedIndex + 1
        If (RB_ALL4.Checked) Then
            SendeString &= "ALL"
        Else
            If (RB_Gruppe4.Checked) Then
                SendeString &= "G" & Convert.ToInt32(Gruppe4.Value).ToString("D2")
            Else
                SendeString &= Convert.ToInt32(Adresse4.Value).ToString("D3")
            End If
        End If
        Form1.SendCommand(SendeString)

        SendeString = vbLf & ModulAdresse.Text & "KLSM5" & Aktor5.SelectedIndex + 1 & Funktion5.SelectedIndex + 1
        If (RB_ALL5.Checked) Then
            SendeString &= "ALL"
        Else
            If (RB_Gruppe5.Checked) Then
                SendeString &= "G" & Convert.ToInt32(Gruppe5.Value).ToString("D2")
            Else
                SendeString &= Convert.ToInt32(Adresse5.Value).ToString("D3")
            End If
        End If
        Form1.SendCommand(SendeString)
        SendeString = vbLf & ModulAdresse.Text & "KLSM6" & Aktor6.SelectedIndex + 1 & Funktion6.SelectedIndex + 1

        If (RB_ALL6.Checked) Then
            SendeString &= "ALL"
        Else
            If (RB_Gruppe6.Checked) Then
                SendeString &= "G" & Convert.ToInt32(Gruppe6.Value).ToString("D2")
            Else
                SendeString &= Convert.ToInt32(Adresse6.Value).ToString("D3")
            End If
        End If
        Form1.SendCommand(SendeString)

        SendeString = vbLf & ModulAdresse.Text & "KLSM7" & Aktor7.SelectedIndex + 1 & Funktion7.SelectedIndex + 1
        If (RB_ALL7.Checked) Then
            SendeString &= "ALL"
        Else
            If (RB_Gruppe7.Checked) Then
                SendeString &= "G" & Convert.ToInt32(Gruppe7.Value).ToString("D2")
            Else
                SendeString &= Convert.ToInt32(Adresse7.Value).ToString("D3")
            End If
        End If
        Form1.SendCommand(SendeString)
        ' Last row. All eight commands go out on every click, whether or not a row was changed.
        SendeString = vbLf & ModulAdresse.Text & "KLSM8" & Aktor8.SelectedIndex + 1 & Funktion8.SelectedIndex + 1

        If (RB_ALL8.Checked) Then
            SendeString &= "ALL"
        Else
            If (RB_Gruppe8.Checked) Then
                SendeString &= "G" & Convert.ToInt32(Gruppe8.Value).ToString("D2")
            Else
                SendeString &= Convert.ToInt32(Adresse8.Value).ToString("D3")
            End If
        End If
        Form1.SendCommand(SendeString)

    End Sub

    ''' <summary>
    ''' Sends nine commands to the device whose number is padded to three digits, for example 12
    ''' gives "012". Unlike SetConfig, SelectedIndex is sent without +1, so the first item sends 0
    ''' and an empty selection sends "-1". Example: "\n012f10".
    ''' </summary>
    Private Sub SVC_Send_Click(sender As Object, e As EventArgs) Handles SVC_Send.Click
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "f1" & EST1.SelectedIndex)
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "f2" & EST2.SelectedIndex)
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "f3" & EST3.SelectedIndex)
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "f4" & EST4.SelectedIndex)
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "f5" & EST5.SelectedIndex)
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "f6" & EST6.SelectedIndex)
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "f7" & EST7.SelectedIndex)
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "f8" & EST8.SelectedIndex)
        ' Final command of the sequence. The hysteresis value is rounded and padded to at least
        ' two digits, so 5 gives "\n012Y05".
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "Y" & Convert.ToInt32(SVC_Hysterese.Value).ToString("D2"))

    End Sub

    Private Sub SVC_Teach_Click(sender As Object, e As EventArgs) Handles SVC_Teach.Click
        ' Single command to the same three-digit address, for example "\n012PTE". It does not
        ' depend on any of the EST settings.
        Form1.SendCommand(vbLf & Convert.ToInt32(SVC_Adresse.Value).ToString("D3") & "PTE")

    End Sub

    ''' <summary>
    ''' The form has its control box turned off, so this button and SVC_Beenden are its own way to
    ''' close. Both do the same thing.
    ''' </summary>
    Private Sub LSM_Beenden_Click(sender As Object, e As EventArgs) Handles LSM_Beenden.Click
        ' Chr(24) is sent bare, without the leading line feed the other commands carry. It goes
        ' out before Close, while the form still exists.
        Form1.SendCommand(Chr(24))
        Close()
    End Sub

    Private Sub SVC_Beenden_Click(sender As Object, e As EventArgs) Handles SVC_Beenden.Click
        Form1.SendCommand(Chr(24))
        Close()
    End Sub
End Class
