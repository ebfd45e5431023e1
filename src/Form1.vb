''' <summary>
''' Main window: opens the serial port to the EZ3 central unit, sends the other windows' commands
''' through SendCommand, hands the unit's answers on to them and opens them by access level.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Received text whose line is not complete yet.
    ''' </summary>
    Public Listtext As String = ""
    ''' <summary>
    ''' Everything received since a window last cleared it.
    ''' </summary>
    Public Empfangstext As String = ""
    ''' <summary>
    ''' Which answer the lines are read as: "Expert" (login and logout) or "LM_Konfiguration".
    ''' </summary>
    Public ListType As String = ""
    ''' <summary>
    ''' The password last confirmed with Enter in Form10.
    ''' </summary>
    Public PassLevel As String = ""

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PortAuswahl.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        EnablePass(1)
    End Sub

    ''' <summary>
    ''' Level 1 opens the terminal, 2 ("Expert") also the Expertenmenü, the Konfigurator and the
    ''' Spezielle Konfiguration, 3 ("Developer") also the Z-Monitor.
    ''' </summary>
    Public Sub EnablePass(Level As Integer)
        Terminal.Enabled = Level >= 1
        Expertenmenue.Enabled = Level >= 2
        KonfigStart.Enabled = Level >= 2
        SpezKonfig.Enabled = Level >= 2
        ZMonitor.Enabled = Level >= 3
    End Sub

    ''' <summary>
    ''' Writes the command unchanged to the open port.
    ''' </summary>
    Public Sub SendCommand(Kommando As String)
        If mySerialPort.IsOpen And Kommando <> "" Then
            mySerialPort.Write(Kommando)
        Else
            SysMonitor.Text = "Kein Kommandostring vorhanden oder Port nicht geöffnet"
        End If
    End Sub

    Private Sub PortOeffnen_Click(sender As Object, e As EventArgs) Handles PortOeffnen.Click
        ' An empty or unknown port name throws; its message goes to the system monitor.
        Try
            If mySerialPort.IsOpen Then
                mySerialPort.Close()
            Else
                mySerialPort.PortName = PortAuswahl.Text
                mySerialPort.Open()
            End If
        Catch ex As Exception
            SysMonitor.Text = ex.Message
        End Try
        PortOeffnen.Text = If(mySerialPort.IsOpen, "Port schließen", "Port öffnen")
        Empfang.Enabled = mySerialPort.IsOpen
    End Sub

    ''' <summary>
    ''' Reads the open port: what came goes to the terminal, and each complete line to Antwort.
    ''' </summary>
    Private Sub Empfang_Tick(sender As Object, e As EventArgs) Handles Empfang.Tick
        If mySerialPort.BytesToRead = 0 Then Exit Sub
        Dim Neu As String = mySerialPort.ReadExisting()
        Empfangstext &= Neu
        Form2.Term.AppendText(Neu)
        Dim Zeilen() As String = (Listtext & Neu).Split(ControlChars.Lf)
        Listtext = Zeilen(Zeilen.Length - 1)
        For i = 0 To Zeilen.Length - 2
            Antwort(Zeilen(i).TrimEnd(ControlChars.Cr))
        Next
    End Sub

    Private Sub Antwort(Zeile As String)
        Select Case ListType
            Case "Expert"
                ' The unit answers the login "term" and the logout byte Chr(24) with their text.
                If Zeile = "term" Then
                    Form11.Form11_Status = "online"
                    Form11.Form_Enable()
                ElseIf Zeile = Chr(24) Then
                    Form11.Form11_Status = "offline"
                    Form11.Form_Disable()
                End If
            Case "LM_Konfiguration"
                ' One line an input, as Speichern sends it after the module name and "K": "LSM",
                ' input, actuator and function digit (list index + 1), target. E.g. "LSM112G05".
                If Not Zeile Like "LSM[1-8]##*" Then Exit Sub
                Dim Eingang As String = Zeile(3)
                Dim Ziel As String = Zeile.Substring(6)
                Dim Feld As Func(Of String, Control) = Function(Name) Konfigurator.Controls.Find(Name & Eingang, True)(0)
                CType(Feld("Aktor"), ComboBox).SelectedIndex = Val(Zeile(4)) - 1
                CType(Feld("Funktion"), ComboBox).SelectedIndex = Val(Zeile(5)) - 1
                If Ziel = "ALL" Then
                    CType(Feld("RB_ALL"), RadioButton).Checked = True
                ElseIf Ziel.StartsWith("G") Then
                    CType(Feld("RB_Gruppe"), RadioButton).Checked = True
                    CType(Feld("Gruppe"), NumericUpDown).Value = Val(Ziel.Substring(1))
                Else
                    CType(Feld("RB_Adresse"), RadioButton).Checked = True
                    CType(Feld("Adresse"), NumericUpDown).Value = Val(Ziel)
                End If
                Form4.Show()
                Form4.Fortschritt.Value = 125 * Val(Eingang)
                If Eingang = "8" Then
                    Form4.Close()
                    SysMonitor.Text = "LSM-Konfiguration empfangen"
                End If
        End Select
    End Sub

    Private Sub PassEingabe_Click(sender As Object, e As EventArgs) Handles PassEingabe.Click
        Form10.Show()
    End Sub

    Private Sub Terminal_Click(sender As Object, e As EventArgs) Handles Terminal.Click
        Form2.Show()
    End Sub

    Private Sub SpezKonfig_Click(sender As Object, e As EventArgs) Handles SpezKonfig.Click
        Form5.Show()
    End Sub

    Private Sub Expertenmenue_Click(sender As Object, e As EventArgs) Handles Expertenmenue.Click
        Form11.Show()
    End Sub

    Private Sub KonfigStart_Click(sender As Object, e As EventArgs) Handles KonfigStart.Click
        Konfigurator.Show()
    End Sub

    Private Sub ZMonitor_Click(sender As Object, e As EventArgs) Handles ZMonitor.Click
        Form6.Show()
    End Sub
End Class
