<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mySerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.Empfang = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PortAuswahl = New System.Windows.Forms.ComboBox()
        Me.PortOeffnen = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PLevel = New System.Windows.Forms.Label()
        Me.PassEingabe = New System.Windows.Forms.Button()
        Me.Terminal = New System.Windows.Forms.Button()
        Me.SpezKonfig = New System.Windows.Forms.Button()
        Me.Expertenmenue = New System.Windows.Forms.Button()
        Me.KonfigStart = New System.Windows.Forms.Button()
        Me.ZMonitor = New System.Windows.Forms.Button()
        Me.SysMonitor = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Empfang
        '
        Me.Empfang.Interval = 50
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Port"
        '
        'PortAuswahl
        '
        Me.PortAuswahl.FormattingEnabled = True
        Me.PortAuswahl.Location = New System.Drawing.Point(100, 12)
        Me.PortAuswahl.Name = "PortAuswahl"
        Me.PortAuswahl.Size = New System.Drawing.Size(164, 21)
        Me.PortAuswahl.TabIndex = 1
        '
        'PortOeffnen
        '
        Me.PortOeffnen.Location = New System.Drawing.Point(270, 10)
        Me.PortOeffnen.Name = "PortOeffnen"
        Me.PortOeffnen.Size = New System.Drawing.Size(130, 23)
        Me.PortOeffnen.TabIndex = 2
        Me.PortOeffnen.Text = "Port öffnen"
        Me.PortOeffnen.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Zugriffsebene"
        '
        'PLevel
        '
        Me.PLevel.AutoSize = True
        Me.PLevel.Location = New System.Drawing.Point(100, 47)
        Me.PLevel.Name = "PLevel"
        Me.PLevel.Size = New System.Drawing.Size(13, 13)
        Me.PLevel.TabIndex = 4
        Me.PLevel.Text = "1"
        '
        'PassEingabe
        '
        Me.PassEingabe.Location = New System.Drawing.Point(270, 42)
        Me.PassEingabe.Name = "PassEingabe"
        Me.PassEingabe.Size = New System.Drawing.Size(130, 23)
        Me.PassEingabe.TabIndex = 5
        Me.PassEingabe.Text = "Passwort"
        Me.PassEingabe.UseVisualStyleBackColor = True
        '
        'Terminal
        '
        Me.Terminal.Location = New System.Drawing.Point(12, 80)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(190, 23)
        Me.Terminal.TabIndex = 6
        Me.Terminal.Text = "Terminal"
        Me.Terminal.UseVisualStyleBackColor = True
        '
        'SpezKonfig
        '
        Me.SpezKonfig.Location = New System.Drawing.Point(210, 80)
        Me.SpezKonfig.Name = "SpezKonfig"
        Me.SpezKonfig.Size = New System.Drawing.Size(190, 23)
        Me.SpezKonfig.TabIndex = 7
        Me.SpezKonfig.Text = "Spezielle Konfiguration"
        Me.SpezKonfig.UseVisualStyleBackColor = True
        '
        'Expertenmenue
        '
        Me.Expertenmenue.Location = New System.Drawing.Point(12, 110)
        Me.Expertenmenue.Name = "Expertenmenue"
        Me.Expertenmenue.Size = New System.Drawing.Size(190, 23)
        Me.Expertenmenue.TabIndex = 8
        Me.Expertenmenue.Text = "Expertenmenü"
        Me.Expertenmenue.UseVisualStyleBackColor = True
        '
        'KonfigStart
        '
        Me.KonfigStart.Location = New System.Drawing.Point(210, 110)
        Me.KonfigStart.Name = "KonfigStart"
        Me.KonfigStart.Size = New System.Drawing.Size(190, 23)
        Me.KonfigStart.TabIndex = 9
        Me.KonfigStart.Text = "Konfigurator"
        Me.KonfigStart.UseVisualStyleBackColor = True
        '
        'ZMonitor
        '
        Me.ZMonitor.Location = New System.Drawing.Point(12, 140)
        Me.ZMonitor.Name = "ZMonitor"
        Me.ZMonitor.Size = New System.Drawing.Size(190, 23)
        Me.ZMonitor.TabIndex = 10
        Me.ZMonitor.Text = "Z-Monitor"
        Me.ZMonitor.UseVisualStyleBackColor = True
        '
        'SysMonitor
        '
        Me.SysMonitor.Location = New System.Drawing.Point(12, 175)
        Me.SysMonitor.Name = "SysMonitor"
        Me.SysMonitor.ReadOnly = True
        Me.SysMonitor.Size = New System.Drawing.Size(388, 20)
        Me.SysMonitor.TabIndex = 11
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(412, 207)
        Me.Controls.Add(Me.SysMonitor)
        Me.Controls.Add(Me.ZMonitor)
        Me.Controls.Add(Me.KonfigStart)
        Me.Controls.Add(Me.Expertenmenue)
        Me.Controls.Add(Me.SpezKonfig)
        Me.Controls.Add(Me.Terminal)
        Me.Controls.Add(Me.PassEingabe)
        Me.Controls.Add(Me.PLevel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PortOeffnen)
        Me.Controls.Add(Me.PortAuswahl)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "EZ3 Tool"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents mySerialPort As System.IO.Ports.SerialPort
    Friend WithEvents Empfang As System.Windows.Forms.Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents PortAuswahl As ComboBox
    Friend WithEvents PortOeffnen As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents PLevel As Label
    Friend WithEvents PassEingabe As Button
    Friend WithEvents Terminal As Button
    Friend WithEvents SpezKonfig As Button
    Friend WithEvents Expertenmenue As Button
    Friend WithEvents KonfigStart As Button
    Friend WithEvents ZMonitor As Button
    Friend WithEvents SysMonitor As TextBox
End Class
