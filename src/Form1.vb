''' <summary>
''' Main window: opens the serial port to the EZ3 central unit, sends the other windows' commands
''' through SendCommand and opens those windows by access level.
''' </summary>
Public Class Form1
    Public Listtext As String = ""
    Public Empfangstext As String = ""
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
