<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Konfigurator
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Konfigurator))
        Me.ModulAdresse = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GetConfig = New System.Windows.Forms.Button()
        Me.SetConfig = New System.Windows.Forms.Button()
        Me.Aktor1 = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LSM_Beenden = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RB_ALL8 = New System.Windows.Forms.RadioButton()
        Me.RB_Adresse8 = New System.Windows.Forms.RadioButton()
        Me.RB_Gruppe8 = New System.Windows.Forms.RadioButton()
        Me.Aktor8 = New System.Windows.Forms.ComboBox()
        Me.ALL8 = New System.Windows.Forms.TextBox()
        Me.Gruppe8 = New System.Windows.Forms.NumericUpDown()
        Me.Funktion8 = New System.Windows.Forms.ComboBox()
        Me.Adresse8 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RB_ALL7 = New System.Windows.Forms.RadioButton()
        Me.RB_Adresse7 = New System.Windows.Forms.RadioButton()
        Me.RB_Gruppe7 = New System.Windows.Forms.RadioButton()
        Me.Aktor7 = New System.Windows.Forms.ComboBox()
        Me.ALL7 = New System.Windows.Forms.TextBox()
        Me.Gruppe7 = New System.Windows.Forms.NumericUpDown()
        Me.Funktion7 = New System.Windows.Forms.ComboBox()
        Me.Adresse7 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RB_ALL6 = New System.Windows.Forms.RadioButton()
        Me.RB_Adresse6 = New System.Windows.Forms.RadioButton()
        Me.RB_Gruppe6 = New System.Windows.Forms.RadioButton()
        Me.Aktor6 = New System.Windows.Forms.ComboBox()
        Me.ALL6 = New System.Windows.Forms.TextBox()
        Me.Gruppe6 = New System.Windows.Forms.NumericUpDown()
        Me.Funktion6 = New System.Windows.Forms.ComboBox()
        Me.Adresse6 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RB_ALL5 = New System.Windows.Forms.RadioButton()
        Me.RB_Adresse5 = New System.Windows.Forms.RadioButton()
        Me.RB_Gruppe5 = New System.Windows.Forms.RadioButton()
        Me.Aktor5 = New System.Windows.Forms.ComboBox()
        Me.ALL5 = New System.Windows.Forms.TextBox()
        Me.Gruppe5 = New System.Windows.Forms.NumericUpDown()
        Me.Funktion5 = New System.Windows.Forms.ComboBox()
        Me.Adresse5 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RB_ALL4 = New System.Windows.Forms.RadioButton()
        Me.RB_Adresse4 = New System.Windows.Forms.RadioButton()
        Me.RB_Gruppe4 = New System.Windows.Forms.RadioButton()
        Me.Aktor4 = New System.Windows.Forms.ComboBox()
        Me.ALL4 = New System.Windows.Forms.TextBox()
        Me.Gruppe4 = New System.Windows.Forms.NumericUpDown()
        Me.Funktion4 = New System.Windows.Forms.ComboBox()
        Me.Adresse4 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RB_ALL3 = New System.Windows.Forms.RadioButton()
        Me.RB_Adresse3 = New System.Windows.Forms.RadioButton()
        Me.RB_Gruppe3 = New System.Windows.Forms.RadioButton()
        Me.Aktor3 = New System.Windows.Forms.ComboBox()
        Me.ALL3 = New System.Windows.Forms.TextBox()
        Me.Gruppe3 = New System.Windows.Forms.NumericUpDown()
        Me.Funktion3 = New System.Windows.Forms.ComboBox()
        Me.Adresse3 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RB_ALL2 = New System.Windows.Forms.RadioButton()
        Me.RB_Adresse2 = New System.Windows.Forms.RadioButton()
        Me.RB_Gruppe2 = New System.Windows.Forms.RadioButton()
        Me.Aktor2 = New System.Windows.Forms.ComboBox()
        Me.ALL2 = New System.Windows.Forms.TextBox()
        Me.Gruppe2 = New System.Windows.Forms.NumericUpDown()
        Me.Funktion2 = New System.Windows.Forms.ComboBox()
        Me.Adresse2 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RB_ALL1 = New System.Windows.Forms.RadioButton()
        Me.RB_Adresse1 = New System.Windows.Forms.RadioButton()
        Me.RB_Gruppe1 = New System.Windows.Forms.RadioButton()
        Me.ALL1 = New System.Windows.Forms.TextBox()
        Me.Gruppe1 = New System.Windows.Forms.NumericUpDown()
        Me.Funktion1 = New System.Windows.Forms.ComboBox()
        Me.Adresse1 = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SVC_Beenden = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SVC_Adresse = New System.Windows.Forms.NumericUpDown()
        Me.SVC_Teach = New System.Windows.Forms.Button()
        Me.SVC_Send = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.EST8 = New System.Windows.Forms.ComboBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.EST7 = New System.Windows.Forms.ComboBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.EST6 = New System.Windows.Forms.ComboBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.EST5 = New System.Windows.Forms.ComboBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.EST4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.EST3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.EST2 = New System.Windows.Forms.ComboBox()
        Me.SVC_Hysterese = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.EST1 = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Gruppe8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresse8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Gruppe7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresse7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Gruppe6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresse6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Gruppe5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresse5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Gruppe4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresse4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Gruppe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresse3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Gruppe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresse2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Gruppe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adresse1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.SVC_Adresse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.SVC_Hysterese, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'ModulAdresse
        '
        Me.ModulAdresse.FormattingEnabled = True
        Me.ModulAdresse.Items.AddRange(New Object() {"LM1", "LM2", "LM3", "LM4", "LM5", "LM6", "LM7", "LM8", "LM9"})
        Me.ModulAdresse.Location = New System.Drawing.Point(5, 459)
        Me.ModulAdresse.Name = "ModulAdresse"
        Me.ModulAdresse.Size = New System.Drawing.Size(62, 21)
        Me.ModulAdresse.TabIndex = 0
        Me.ModulAdresse.Text = "LM1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(73, 462)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Moduladresse"
        '
        'GetConfig
        '
        Me.GetConfig.Location = New System.Drawing.Point(169, 457)
        Me.GetConfig.Name = "GetConfig"
        Me.GetConfig.Size = New System.Drawing.Size(75, 23)
        Me.GetConfig.TabIndex = 1
        Me.GetConfig.Text = "Laden"
        Me.ToolTip1.SetToolTip(Me.GetConfig, "Konfiguration LSM abfragen")
        Me.GetConfig.UseVisualStyleBackColor = True
        '
        'SetConfig
        '
        Me.SetConfig.Location = New System.Drawing.Point(250, 457)
        Me.SetConfig.Name = "SetConfig"
        Me.SetConfig.Size = New System.Drawing.Size(75, 23)
        Me.SetConfig.TabIndex = 2
        Me.SetConfig.Text = "Speichern"
        Me.ToolTip1.SetToolTip(Me.SetConfig, "Konfiguration in LSM programmieren")
        Me.SetConfig.UseVisualStyleBackColor = True
        '
        'Aktor1
        '
        Me.Aktor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktor1.FormattingEnabled = True
        Me.Aktor1.Items.AddRange(New Object() {"Schalter", "Taster", "Treppenhausautomat", "Netzwächter"})
        Me.Aktor1.Location = New System.Drawing.Point(6, 19)
        Me.Aktor1.Name = "Aktor1"
        Me.Aktor1.Size = New System.Drawing.Size(131, 21)
        Me.Aktor1.TabIndex = 4
        Me.Aktor1.Text = "Aktor"
        Me.ToolTip1.SetToolTip(Me.Aktor1, "Aktor wählen")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(2, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(555, 518)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.LSM_Beenden)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.SetConfig)
        Me.TabPage1.Controls.Add(Me.ModulAdresse)
        Me.TabPage1.Controls.Add(Me.GetConfig)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(547, 492)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "LSM"
        '
        'LSM_Beenden
        '
        Me.LSM_Beenden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSM_Beenden.Location = New System.Drawing.Point(476, 457)
        Me.LSM_Beenden.Name = "LSM_Beenden"
        Me.LSM_Beenden.Size = New System.Drawing.Size(65, 23)
        Me.LSM_Beenden.TabIndex = 19
        Me.LSM_Beenden.Text = "Exit"
        Me.LSM_Beenden.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.RB_ALL8)
        Me.GroupBox8.Controls.Add(Me.RB_Adresse8)
        Me.GroupBox8.Controls.Add(Me.RB_Gruppe8)
        Me.GroupBox8.Controls.Add(Me.Aktor8)
        Me.GroupBox8.Controls.Add(Me.ALL8)
        Me.GroupBox8.Controls.Add(Me.Gruppe8)
        Me.GroupBox8.Controls.Add(Me.Funktion8)
        Me.GroupBox8.Controls.Add(Me.Adresse8)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 391)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(535, 49)
        Me.GroupBox8.TabIndex = 14
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Eingang 8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(306, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Ziel"
        '
        'RB_ALL8
        '
        Me.RB_ALL8.AutoSize = True
        Me.RB_ALL8.Location = New System.Drawing.Point(485, 23)
        Me.RB_ALL8.Name = "RB_ALL8"
        Me.RB_ALL8.Size = New System.Drawing.Size(44, 17)
        Me.RB_ALL8.TabIndex = 12
        Me.RB_ALL8.Text = "ALL"
        Me.RB_ALL8.UseVisualStyleBackColor = True
        '
        'RB_Adresse8
        '
        Me.RB_Adresse8.AutoSize = True
        Me.RB_Adresse8.Location = New System.Drawing.Point(416, 23)
        Me.RB_Adresse8.Name = "RB_Adresse8"
        Me.RB_Adresse8.Size = New System.Drawing.Size(63, 17)
        Me.RB_Adresse8.TabIndex = 11
        Me.RB_Adresse8.Text = "Adresse"
        Me.RB_Adresse8.UseVisualStyleBackColor = True
        '
        'RB_Gruppe8
        '
        Me.RB_Gruppe8.AutoSize = True
        Me.RB_Gruppe8.Checked = True
        Me.RB_Gruppe8.Location = New System.Drawing.Point(350, 23)
        Me.RB_Gruppe8.Name = "RB_Gruppe8"
        Me.RB_Gruppe8.Size = New System.Drawing.Size(60, 17)
        Me.RB_Gruppe8.TabIndex = 10
        Me.RB_Gruppe8.TabStop = True
        Me.RB_Gruppe8.Text = "Gruppe"
        Me.RB_Gruppe8.UseVisualStyleBackColor = True
        '
        'Aktor8
        '
        Me.Aktor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktor8.FormattingEnabled = True
        Me.Aktor8.Items.AddRange(New Object() {"Schalter", "Taster", "Treppenhausautomat", "Netzwächter"})
        Me.Aktor8.Location = New System.Drawing.Point(6, 19)
        Me.Aktor8.Name = "Aktor8"
        Me.Aktor8.Size = New System.Drawing.Size(131, 21)
        Me.Aktor8.TabIndex = 4
        Me.Aktor8.Text = "Aktor"
        Me.ToolTip1.SetToolTip(Me.Aktor8, "Aktor wählen")
        '
        'ALL8
        '
        Me.ALL8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL8.Location = New System.Drawing.Point(293, 20)
        Me.ALL8.Name = "ALL8"
        Me.ALL8.Size = New System.Drawing.Size(51, 20)
        Me.ALL8.TabIndex = 9
        Me.ALL8.Text = "ALL"
        Me.ALL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ALL8.Visible = False
        '
        'Gruppe8
        '
        Me.Gruppe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe8.Location = New System.Drawing.Point(293, 20)
        Me.Gruppe8.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Gruppe8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Gruppe8.Name = "Gruppe8"
        Me.Gruppe8.Size = New System.Drawing.Size(51, 20)
        Me.Gruppe8.TabIndex = 8
        Me.Gruppe8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gruppe8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Funktion8
        '
        Me.Funktion8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funktion8.FormattingEnabled = True
        Me.Funktion8.Items.AddRange(New Object() {"Dauerlicht EIN/AUS", "Gerät EIN/AUS", "Theater EIN/AUS", "Notlichtblockierung EIN/AUS", "Dauerlicht AUS/EIN"})
        Me.Funktion8.Location = New System.Drawing.Point(143, 19)
        Me.Funktion8.Name = "Funktion8"
        Me.Funktion8.Size = New System.Drawing.Size(144, 21)
        Me.Funktion8.TabIndex = 6
        Me.Funktion8.Text = "Funktion"
        Me.ToolTip1.SetToolTip(Me.Funktion8, "Funktion wählen")
        '
        'Adresse8
        '
        Me.Adresse8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse8.Location = New System.Drawing.Point(293, 20)
        Me.Adresse8.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adresse8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse8.Name = "Adresse8"
        Me.Adresse8.Size = New System.Drawing.Size(51, 20)
        Me.Adresse8.TabIndex = 7
        Me.Adresse8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adresse8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse8.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.RB_ALL7)
        Me.GroupBox7.Controls.Add(Me.RB_Adresse7)
        Me.GroupBox7.Controls.Add(Me.RB_Gruppe7)
        Me.GroupBox7.Controls.Add(Me.Aktor7)
        Me.GroupBox7.Controls.Add(Me.ALL7)
        Me.GroupBox7.Controls.Add(Me.Gruppe7)
        Me.GroupBox7.Controls.Add(Me.Funktion7)
        Me.GroupBox7.Controls.Add(Me.Adresse7)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 336)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(535, 49)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Eingang 7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(306, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Ziel"
        '
        'RB_ALL7
        '
        Me.RB_ALL7.AutoSize = True
        Me.RB_ALL7.Location = New System.Drawing.Point(485, 23)
        Me.RB_ALL7.Name = "RB_ALL7"
        Me.RB_ALL7.Size = New System.Drawing.Size(44, 17)
        Me.RB_ALL7.TabIndex = 12
        Me.RB_ALL7.Text = "ALL"
        Me.RB_ALL7.UseVisualStyleBackColor = True
        '
        'RB_Adresse7
        '
        Me.RB_Adresse7.AutoSize = True
        Me.RB_Adresse7.Location = New System.Drawing.Point(416, 23)
        Me.RB_Adresse7.Name = "RB_Adresse7"
        Me.RB_Adresse7.Size = New System.Drawing.Size(63, 17)
        Me.RB_Adresse7.TabIndex = 11
        Me.RB_Adresse7.Text = "Adresse"
        Me.RB_Adresse7.UseVisualStyleBackColor = True
        '
        'RB_Gruppe7
        '
        Me.RB_Gruppe7.AutoSize = True
        Me.RB_Gruppe7.Checked = True
        Me.RB_Gruppe7.Location = New System.Drawing.Point(350, 23)
        Me.RB_Gruppe7.Name = "RB_Gruppe7"
        Me.RB_Gruppe7.Size = New System.Drawing.Size(60, 17)
        Me.RB_Gruppe7.TabIndex = 10
        Me.RB_Gruppe7.TabStop = True
        Me.RB_Gruppe7.Text = "Gruppe"
        Me.RB_Gruppe7.UseVisualStyleBackColor = True
        '
        'Aktor7
        '
        Me.Aktor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktor7.FormattingEnabled = True
        Me.Aktor7.Items.AddRange(New Object() {"Schalter", "Taster", "Treppenhausautomat", "Netzwächter"})
        Me.Aktor7.Location = New System.Drawing.Point(6, 19)
        Me.Aktor7.Name = "Aktor7"
        Me.Aktor7.Size = New System.Drawing.Size(131, 21)
        Me.Aktor7.TabIndex = 4
        Me.Aktor7.Text = "Aktor"
        Me.ToolTip1.SetToolTip(Me.Aktor7, "Aktor wählen")
        '
        'ALL7
        '
        Me.ALL7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL7.Location = New System.Drawing.Point(293, 20)
        Me.ALL7.Name = "ALL7"
        Me.ALL7.Size = New System.Drawing.Size(51, 20)
        Me.ALL7.TabIndex = 9
        Me.ALL7.Text = "ALL"
        Me.ALL7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ALL7.Visible = False
        '
        'Gruppe7
        '
        Me.Gruppe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe7.Location = New System.Drawing.Point(293, 20)
        Me.Gruppe7.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Gruppe7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Gruppe7.Name = "Gruppe7"
        Me.Gruppe7.Size = New System.Drawing.Size(51, 20)
        Me.Gruppe7.TabIndex = 8
        Me.Gruppe7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gruppe7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Funktion7
        '
        Me.Funktion7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funktion7.FormattingEnabled = True
        Me.Funktion7.Items.AddRange(New Object() {"Dauerlicht EIN/AUS", "Gerät EIN/AUS", "Theater EIN/AUS", "Notlichtblockierung EIN/AUS", "Dauerlicht AUS/EIN"})
        Me.Funktion7.Location = New System.Drawing.Point(143, 19)
        Me.Funktion7.Name = "Funktion7"
        Me.Funktion7.Size = New System.Drawing.Size(144, 21)
        Me.Funktion7.TabIndex = 6
        Me.Funktion7.Text = "Funktion"
        Me.ToolTip1.SetToolTip(Me.Funktion7, "Funktion wählen")
        '
        'Adresse7
        '
        Me.Adresse7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse7.Location = New System.Drawing.Point(293, 20)
        Me.Adresse7.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adresse7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse7.Name = "Adresse7"
        Me.Adresse7.Size = New System.Drawing.Size(51, 20)
        Me.Adresse7.TabIndex = 7
        Me.Adresse7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adresse7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse7.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.RB_ALL6)
        Me.GroupBox6.Controls.Add(Me.RB_Adresse6)
        Me.GroupBox6.Controls.Add(Me.RB_Gruppe6)
        Me.GroupBox6.Controls.Add(Me.Aktor6)
        Me.GroupBox6.Controls.Add(Me.ALL6)
        Me.GroupBox6.Controls.Add(Me.Gruppe6)
        Me.GroupBox6.Controls.Add(Me.Funktion6)
        Me.GroupBox6.Controls.Add(Me.Adresse6)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 281)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(535, 49)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Eingang 6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(306, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Ziel"
        '
        'RB_ALL6
        '
        Me.RB_ALL6.AutoSize = True
        Me.RB_ALL6.Location = New System.Drawing.Point(485, 23)
        Me.RB_ALL6.Name = "RB_ALL6"
        Me.RB_ALL6.Size = New System.Drawing.Size(44, 17)
        Me.RB_ALL6.TabIndex = 12
        Me.RB_ALL6.Text = "ALL"
        Me.RB_ALL6.UseVisualStyleBackColor = True
        '
        'RB_Adresse6
        '
        Me.RB_Adresse6.AutoSize = True
        Me.RB_Adresse6.Location = New System.Drawing.Point(416, 23)
        Me.RB_Adresse6.Name = "RB_Adresse6"
        Me.RB_Adresse6.Size = New System.Drawing.Size(63, 17)
        Me.RB_Adresse6.TabIndex = 11
        Me.RB_Adresse6.Text = "Adresse"
        Me.RB_Adresse6.UseVisualStyleBackColor = True
        '
        'RB_Gruppe6
        '
        Me.RB_Gruppe6.AutoSize = True
        Me.RB_Gruppe6.Checked = True
        Me.RB_Gruppe6.Location = New System.Drawing.Point(350, 23)
        Me.RB_Gruppe6.Name = "RB_Gruppe6"
        Me.RB_Gruppe6.Size = New System.Drawing.Size(60, 17)
        Me.RB_Gruppe6.TabIndex = 10
        Me.RB_Gruppe6.TabStop = True
        Me.RB_Gruppe6.Text = "Gruppe"
        Me.RB_Gruppe6.UseVisualStyleBackColor = True
        '
        'Aktor6
        '
        Me.Aktor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktor6.FormattingEnabled = True
        Me.Aktor6.Items.AddRange(New Object() {"Schalter", "Taster", "Treppenhausautomat", "Netzwächter"})
        Me.Aktor6.Location = New System.Drawing.Point(6, 19)
        Me.Aktor6.Name = "Aktor6"
        Me.Aktor6.Size = New System.Drawing.Size(131, 21)
        Me.Aktor6.TabIndex = 4
        Me.Aktor6.Text = "Aktor"
        Me.ToolTip1.SetToolTip(Me.Aktor6, "Aktor wählen")
        '
        'ALL6
        '
        Me.ALL6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL6.Location = New System.Drawing.Point(293, 20)
        Me.ALL6.Name = "ALL6"
        Me.ALL6.Size = New System.Drawing.Size(51, 20)
        Me.ALL6.TabIndex = 9
        Me.ALL6.Text = "ALL"
        Me.ALL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ALL6.Visible = False
        '
        'Gruppe6
        '
        Me.Gruppe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe6.Location = New System.Drawing.Point(293, 20)
        Me.Gruppe6.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Gruppe6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Gruppe6.Name = "Gruppe6"
        Me.Gruppe6.Size = New System.Drawing.Size(51, 20)
        Me.Gruppe6.TabIndex = 8
        Me.Gruppe6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gruppe6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Funktion6
        '
        Me.Funktion6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funktion6.FormattingEnabled = True
        Me.Funktion6.Items.AddRange(New Object() {"Dauerlicht EIN/AUS", "Gerät EIN/AUS", "Theater EIN/AUS", "Notlichtblockierung EIN/AUS", "Dauerlicht AUS/EIN"})
        Me.Funktion6.Location = New System.Drawing.Point(143, 19)
        Me.Funktion6.Name = "Funktion6"
        Me.Funktion6.Size = New System.Drawing.Size(144, 21)
        Me.Funktion6.TabIndex = 6
        Me.Funktion6.Text = "Funktion"
        Me.ToolTip1.SetToolTip(Me.Funktion6, "Funktion wählen")
        '
        'Adresse6
        '
        Me.Adresse6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse6.Location = New System.Drawing.Point(293, 20)
        Me.Adresse6.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adresse6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse6.Name = "Adresse6"
        Me.Adresse6.Size = New System.Drawing.Size(51, 20)
        Me.Adresse6.TabIndex = 7
        Me.Adresse6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adresse6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse6.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.RB_ALL5)
        Me.GroupBox5.Controls.Add(Me.RB_Adresse5)
        Me.GroupBox5.Controls.Add(Me.RB_Gruppe5)
        Me.GroupBox5.Controls.Add(Me.Aktor5)
        Me.GroupBox5.Controls.Add(Me.ALL5)
        Me.GroupBox5.Controls.Add(Me.Gruppe5)
        Me.GroupBox5.Controls.Add(Me.Funktion5)
        Me.GroupBox5.Controls.Add(Me.Adresse5)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 226)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(535, 49)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Eingang 5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(306, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Ziel"
        '
        'RB_ALL5
        '
        Me.RB_ALL5.AutoSize = True
        Me.RB_ALL5.Location = New System.Drawing.Point(485, 23)
        Me.RB_ALL5.Name = "RB_ALL5"
        Me.RB_ALL5.Size = New System.Drawing.Size(44, 17)
        Me.RB_ALL5.TabIndex = 12
        Me.RB_ALL5.Text = "ALL"
        Me.RB_ALL5.UseVisualStyleBackColor = True
        '
        'RB_Adresse5
        '
        Me.RB_Adresse5.AutoSize = True
        Me.RB_Adresse5.Location = New System.Drawing.Point(416, 23)
        Me.RB_Adresse5.Name = "RB_Adresse5"
        Me.RB_Adresse5.Size = New System.Drawing.Size(63, 17)
        Me.RB_Adresse5.TabIndex = 11
        Me.RB_Adresse5.Text = "Adresse"
        Me.RB_Adresse5.UseVisualStyleBackColor = True
        '
        'RB_Gruppe5
        '
        Me.RB_Gruppe5.AutoSize = True
        Me.RB_Gruppe5.Checked = True
        Me.RB_Gruppe5.Location = New System.Drawing.Point(350, 23)
        Me.RB_Gruppe5.Name = "RB_Gruppe5"
        Me.RB_Gruppe5.Size = New System.Drawing.Size(60, 17)
        Me.RB_Gruppe5.TabIndex = 10
        Me.RB_Gruppe5.TabStop = True
        Me.RB_Gruppe5.Text = "Gruppe"
        Me.RB_Gruppe5.UseVisualStyleBackColor = True
        '
        'Aktor5
        '
        Me.Aktor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktor5.FormattingEnabled = True
        Me.Aktor5.Items.AddRange(New Object() {"Schalter", "Taster", "Treppenhausautomat", "Netzwächter"})
        Me.Aktor5.Location = New System.Drawing.Point(6, 19)
        Me.Aktor5.Name = "Aktor5"
        Me.Aktor5.Size = New System.Drawing.Size(131, 21)
        Me.Aktor5.TabIndex = 4
        Me.Aktor5.Text = "Aktor"
        Me.ToolTip1.SetToolTip(Me.Aktor5, "Aktor wählen")
        '
        'ALL5
        '
        Me.ALL5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL5.Location = New System.Drawing.Point(293, 20)
        Me.ALL5.Name = "ALL5"
        Me.ALL5.Size = New System.Drawing.Size(51, 20)
        Me.ALL5.TabIndex = 9
        Me.ALL5.Text = "ALL"
        Me.ALL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ALL5.Visible = False
        '
        'Gruppe5
        '
        Me.Gruppe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe5.Location = New System.Drawing.Point(293, 20)
        Me.Gruppe5.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Gruppe5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Gruppe5.Name = "Gruppe5"
        Me.Gruppe5.Size = New System.Drawing.Size(51, 20)
        Me.Gruppe5.TabIndex = 8
        Me.Gruppe5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gruppe5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Funktion5
        '
        Me.Funktion5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funktion5.FormattingEnabled = True
        Me.Funktion5.Items.AddRange(New Object() {"Dauerlicht EIN/AUS", "Gerät EIN/AUS", "Theater EIN/AUS", "Notlichtblockierung EIN/AUS", "Dauerlicht AUS/EIN"})
        Me.Funktion5.Location = New System.Drawing.Point(143, 19)
        Me.Funktion5.Name = "Funktion5"
        Me.Funktion5.Size = New System.Drawing.Size(144, 21)
        Me.Funktion5.TabIndex = 6
        Me.Funktion5.Text = "Funktion"
        Me.ToolTip1.SetToolTip(Me.Funktion5, "Funktion wählen")
        '
        'Adresse5
        '
        Me.Adresse5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse5.Location = New System.Drawing.Point(293, 20)
        Me.Adresse5.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adresse5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse5.Name = "Adresse5"
        Me.Adresse5.Size = New System.Drawing.Size(51, 20)
        Me.Adresse5.TabIndex = 7
        Me.Adresse5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adresse5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse5.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.RB_ALL4)
        Me.GroupBox4.Controls.Add(Me.RB_Adresse4)
        Me.GroupBox4.Controls.Add(Me.RB_Gruppe4)
        Me.GroupBox4.Controls.Add(Me.Aktor4)
        Me.GroupBox4.Controls.Add(Me.ALL4)
        Me.GroupBox4.Controls.Add(Me.Gruppe4)
        Me.GroupBox4.Controls.Add(Me.Funktion4)
        Me.GroupBox4.Controls.Add(Me.Adresse4)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 171)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(535, 49)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Eingang 4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(306, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Ziel"
        '
        'RB_ALL4
        '
        Me.RB_ALL4.AutoSize = True
        Me.RB_ALL4.Location = New System.Drawing.Point(485, 23)
        Me.RB_ALL4.Name = "RB_ALL4"
        Me.RB_ALL4.Size = New System.Drawing.Size(44, 17)
        Me.RB_ALL4.TabIndex = 12
        Me.RB_ALL4.Text = "ALL"
        Me.RB_ALL4.UseVisualStyleBackColor = True
        '
        'RB_Adresse4
        '
        Me.RB_Adresse4.AutoSize = True
        Me.RB_Adresse4.Location = New System.Drawing.Point(416, 23)
        Me.RB_Adresse4.Name = "RB_Adresse4"
        Me.RB_Adresse4.Size = New System.Drawing.Size(63, 17)
        Me.RB_Adresse4.TabIndex = 11
        Me.RB_Adresse4.Text = "Adresse"
        Me.RB_Adresse4.UseVisualStyleBackColor = True
        '
        'RB_Gruppe4
        '
        Me.RB_Gruppe4.AutoSize = True
        Me.RB_Gruppe4.Checked = True
        Me.RB_Gruppe4.Location = New System.Drawing.Point(350, 23)
        Me.RB_Gruppe4.Name = "RB_Gruppe4"
        Me.RB_Gruppe4.Size = New System.Drawing.Size(60, 17)
        Me.RB_Gruppe4.TabIndex = 10
        Me.RB_Gruppe4.TabStop = True
        Me.RB_Gruppe4.Text = "Gruppe"
        Me.RB_Gruppe4.UseVisualStyleBackColor = True
        '
        'Aktor4
        '
        Me.Aktor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktor4.FormattingEnabled = True
        Me.Aktor4.Items.AddRange(New Object() {"Schalter", "Taster", "Treppenhausautomat", "Netzwächter"})
        Me.Aktor4.Location = New System.Drawing.Point(6, 19)
        Me.Aktor4.Name = "Aktor4"
        Me.Aktor4.Size = New System.Drawing.Size(131, 21)
        Me.Aktor4.TabIndex = 4
        Me.Aktor4.Text = "Aktor"
        Me.ToolTip1.SetToolTip(Me.Aktor4, "Aktor wählen")
        '
        'ALL4
        '
        Me.ALL4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL4.Location = New System.Drawing.Point(293, 20)
        Me.ALL4.Name = "ALL4"
        Me.ALL4.Size = New System.Drawing.Size(51, 20)
        Me.ALL4.TabIndex = 9
        Me.ALL4.Text = "ALL"
        Me.ALL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ALL4.Visible = False
        '
        'Gruppe4
        '
        Me.Gruppe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe4.Location = New System.Drawing.Point(293, 20)
        Me.Gruppe4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Gruppe4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Gruppe4.Name = "Gruppe4"
        Me.Gruppe4.Size = New System.Drawing.Size(51, 20)
        Me.Gruppe4.TabIndex = 8
        Me.Gruppe4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gruppe4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Funktion4
        '
        Me.Funktion4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funktion4.FormattingEnabled = True
        Me.Funktion4.Items.AddRange(New Object() {"Dauerlicht EIN/AUS", "Gerät EIN/AUS", "Theater EIN/AUS", "Notlichtblockierung EIN/AUS", "Dauerlicht AUS/EIN"})
        Me.Funktion4.Location = New System.Drawing.Point(143, 19)
        Me.Funktion4.Name = "Funktion4"
        Me.Funktion4.Size = New System.Drawing.Size(144, 21)
        Me.Funktion4.TabIndex = 6
        Me.Funktion4.Text = "Funktion"
        Me.ToolTip1.SetToolTip(Me.Funktion4, "Funktion wählen")
        '
        'Adresse4
        '
        Me.Adresse4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse4.Location = New System.Drawing.Point(293, 20)
        Me.Adresse4.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adresse4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse4.Name = "Adresse4"
        Me.Adresse4.Size = New System.Drawing.Size(51, 20)
        Me.Adresse4.TabIndex = 7
        Me.Adresse4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adresse4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse4.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.RB_ALL3)
        Me.GroupBox3.Controls.Add(Me.RB_Adresse3)
        Me.GroupBox3.Controls.Add(Me.RB_Gruppe3)
        Me.GroupBox3.Controls.Add(Me.Aktor3)
        Me.GroupBox3.Controls.Add(Me.ALL3)
        Me.GroupBox3.Controls.Add(Me.Gruppe3)
        Me.GroupBox3.Controls.Add(Me.Funktion3)
        Me.GroupBox3.Controls.Add(Me.Adresse3)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 116)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(535, 49)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Eingang 3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(306, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Ziel"
        '
        'RB_ALL3
        '
        Me.RB_ALL3.AutoSize = True
        Me.RB_ALL3.Location = New System.Drawing.Point(485, 23)
        Me.RB_ALL3.Name = "RB_ALL3"
        Me.RB_ALL3.Size = New System.Drawing.Size(44, 17)
        Me.RB_ALL3.TabIndex = 12
        Me.RB_ALL3.Text = "ALL"
        Me.RB_ALL3.UseVisualStyleBackColor = True
        '
        'RB_Adresse3
        '
        Me.RB_Adresse3.AutoSize = True
        Me.RB_Adresse3.Location = New System.Drawing.Point(416, 23)
        Me.RB_Adresse3.Name = "RB_Adresse3"
        Me.RB_Adresse3.Size = New System.Drawing.Size(63, 17)
        Me.RB_Adresse3.TabIndex = 11
        Me.RB_Adresse3.Text = "Adresse"
        Me.RB_Adresse3.UseVisualStyleBackColor = True
        '
        'RB_Gruppe3
        '
        Me.RB_Gruppe3.AutoSize = True
        Me.RB_Gruppe3.Checked = True
        Me.RB_Gruppe3.Location = New System.Drawing.Point(350, 23)
        Me.RB_Gruppe3.Name = "RB_Gruppe3"
        Me.RB_Gruppe3.Size = New System.Drawing.Size(60, 17)
        Me.RB_Gruppe3.TabIndex = 10
        Me.RB_Gruppe3.TabStop = True
        Me.RB_Gruppe3.Text = "Gruppe"
        Me.RB_Gruppe3.UseVisualStyleBackColor = True
        '
        'Aktor3
        '
        Me.Aktor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktor3.FormattingEnabled = True
        Me.Aktor3.Items.AddRange(New Object() {"Schalter", "Taster", "Treppenhausautomat", "Netzwächter"})
        Me.Aktor3.Location = New System.Drawing.Point(6, 19)
        Me.Aktor3.Name = "Aktor3"
        Me.Aktor3.Size = New System.Drawing.Size(131, 21)
        Me.Aktor3.TabIndex = 4
        Me.Aktor3.Text = "Aktor"
        Me.ToolTip1.SetToolTip(Me.Aktor3, "Aktor wählen")
        '
        'ALL3
        '
        Me.ALL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL3.Location = New System.Drawing.Point(293, 21)
        Me.ALL3.Name = "ALL3"
        Me.ALL3.Size = New System.Drawing.Size(51, 20)
        Me.ALL3.TabIndex = 9
        Me.ALL3.Text = "ALL"
        Me.ALL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ALL3.Visible = False
        '
        'Gruppe3
        '
        Me.Gruppe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe3.Location = New System.Drawing.Point(293, 21)
        Me.Gruppe3.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Gruppe3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Gruppe3.Name = "Gruppe3"
        Me.Gruppe3.Size = New System.Drawing.Size(51, 20)
        Me.Gruppe3.TabIndex = 8
        Me.Gruppe3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gruppe3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Funktion3
        '
        Me.Funktion3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funktion3.FormattingEnabled = True
        Me.Funktion3.Items.AddRange(New Object() {"Dauerlicht EIN/AUS", "Gerät EIN/AUS", "Theater EIN/AUS", "Notlichtblockierung EIN/AUS", "Dauerlicht AUS/EIN"})
        Me.Funktion3.Location = New System.Drawing.Point(143, 19)
        Me.Funktion3.Name = "Funktion3"
        Me.Funktion3.Size = New System.Drawing.Size(144, 21)
        Me.Funktion3.TabIndex = 6
        Me.Funktion3.Text = "Funktion"
        Me.ToolTip1.SetToolTip(Me.Funktion3, "Funktion wählen")
        '
        'Adresse3
        '
        Me.Adresse3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse3.Location = New System.Drawing.Point(293, 20)
        Me.Adresse3.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adresse3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse3.Name = "Adresse3"
        Me.Adresse3.Size = New System.Drawing.Size(51, 20)
        Me.Adresse3.TabIndex = 7
        Me.Adresse3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adresse3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse3.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.RB_ALL2)
        Me.GroupBox2.Controls.Add(Me.RB_Adresse2)
        Me.GroupBox2.Controls.Add(Me.RB_Gruppe2)
        Me.GroupBox2.Controls.Add(Me.Aktor2)
        Me.GroupBox2.Controls.Add(Me.ALL2)
        Me.GroupBox2.Controls.Add(Me.Gruppe2)
        Me.GroupBox2.Controls.Add(Me.Funktion2)
        Me.GroupBox2.Controls.Add(Me.Adresse2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 61)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(535, 49)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Eingang 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(306, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Ziel"
        '
        'RB_ALL2
        '
        Me.RB_ALL2.AutoSize = True
        Me.RB_ALL2.Location = New System.Drawing.Point(485, 23)
        Me.RB_ALL2.Name = "RB_ALL2"
        Me.RB_ALL2.Size = New System.Drawing.Size(44, 17)
        Me.RB_ALL2.TabIndex = 12
        Me.RB_ALL2.Text = "ALL"
        Me.RB_ALL2.UseVisualStyleBackColor = True
        '
        'RB_Adresse2
        '
        Me.RB_Adresse2.AutoSize = True
        Me.RB_Adresse2.Location = New System.Drawing.Point(416, 23)
        Me.RB_Adresse2.Name = "RB_Adresse2"
        Me.RB_Adresse2.Size = New System.Drawing.Size(63, 17)
        Me.RB_Adresse2.TabIndex = 11
        Me.RB_Adresse2.Text = "Adresse"
        Me.RB_Adresse2.UseVisualStyleBackColor = True
        '
        'RB_Gruppe2
        '
        Me.RB_Gruppe2.AutoSize = True
        Me.RB_Gruppe2.Checked = True
        Me.RB_Gruppe2.Location = New System.Drawing.Point(350, 23)
        Me.RB_Gruppe2.Name = "RB_Gruppe2"
        Me.RB_Gruppe2.Size = New System.Drawing.Size(60, 17)
        Me.RB_Gruppe2.TabIndex = 10
        Me.RB_Gruppe2.TabStop = True
        Me.RB_Gruppe2.Text = "Gruppe"
        Me.RB_Gruppe2.UseVisualStyleBackColor = True
        '
        'Aktor2
        '
        Me.Aktor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktor2.FormattingEnabled = True
        Me.Aktor2.Items.AddRange(New Object() {"Schalter", "Taster", "Treppenhausautomat", "Netzwächter"})
        Me.Aktor2.Location = New System.Drawing.Point(6, 19)
        Me.Aktor2.Name = "Aktor2"
        Me.Aktor2.Size = New System.Drawing.Size(131, 21)
        Me.Aktor2.TabIndex = 4
        Me.Aktor2.Text = "Aktor"
        Me.ToolTip1.SetToolTip(Me.Aktor2, "Aktor wählen")
        '
        'ALL2
        '
        Me.ALL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL2.Location = New System.Drawing.Point(293, 20)
        Me.ALL2.Name = "ALL2"
        Me.ALL2.Size = New System.Drawing.Size(51, 20)
        Me.ALL2.TabIndex = 9
        Me.ALL2.Text = "ALL"
        Me.ALL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ALL2.Visible = False
        '
        'Gruppe2
        '
        Me.Gruppe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe2.Location = New System.Drawing.Point(293, 20)
        Me.Gruppe2.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Gruppe2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Gruppe2.Name = "Gruppe2"
        Me.Gruppe2.Size = New System.Drawing.Size(51, 20)
        Me.Gruppe2.TabIndex = 8
        Me.Gruppe2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gruppe2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Funktion2
        '
        Me.Funktion2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funktion2.FormattingEnabled = True
        Me.Funktion2.Items.AddRange(New Object() {"Dauerlicht EIN/AUS", "Gerät EIN/AUS", "Theater EIN/AUS", "Notlichtblockierung EIN/AUS", "Dauerlicht AUS/EIN"})
        Me.Funktion2.Location = New System.Drawing.Point(143, 19)
        Me.Funktion2.Name = "Funktion2"
        Me.Funktion2.Size = New System.Drawing.Size(144, 21)
        Me.Funktion2.TabIndex = 6
        Me.Funktion2.Text = "Funktion"
        Me.ToolTip1.SetToolTip(Me.Funktion2, "Funktion wählen")
        '
        'Adresse2
        '
        Me.Adresse2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse2.Location = New System.Drawing.Point(293, 20)
        Me.Adresse2.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adresse2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse2.Name = "Adresse2"
        Me.Adresse2.Size = New System.Drawing.Size(51, 20)
        Me.Adresse2.TabIndex = 7
        Me.Adresse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adresse2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.RB_ALL1)
        Me.GroupBox1.Controls.Add(Me.RB_Adresse1)
        Me.GroupBox1.Controls.Add(Me.RB_Gruppe1)
        Me.GroupBox1.Controls.Add(Me.Aktor1)
        Me.GroupBox1.Controls.Add(Me.ALL1)
        Me.GroupBox1.Controls.Add(Me.Gruppe1)
        Me.GroupBox1.Controls.Add(Me.Funktion1)
        Me.GroupBox1.Controls.Add(Me.Adresse1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 49)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Eingang 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(306, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Ziel"
        '
        'RB_ALL1
        '
        Me.RB_ALL1.AutoSize = True
        Me.RB_ALL1.Location = New System.Drawing.Point(485, 23)
        Me.RB_ALL1.Name = "RB_ALL1"
        Me.RB_ALL1.Size = New System.Drawing.Size(44, 17)
        Me.RB_ALL1.TabIndex = 12
        Me.RB_ALL1.Text = "ALL"
        Me.RB_ALL1.UseVisualStyleBackColor = True
        '
        'RB_Adresse1
        '
        Me.RB_Adresse1.AutoSize = True
        Me.RB_Adresse1.Location = New System.Drawing.Point(416, 23)
        Me.RB_Adresse1.Name = "RB_Adresse1"
        Me.RB_Adresse1.Size = New System.Drawing.Size(63, 17)
        Me.RB_Adresse1.TabIndex = 11
        Me.RB_Adresse1.Text = "Adresse"
        Me.RB_Adresse1.UseVisualStyleBackColor = True
        '
        'RB_Gruppe1
        '
        Me.RB_Gruppe1.AutoSize = True
        Me.RB_Gruppe1.Checked = True
        Me.RB_Gruppe1.Location = New System.Drawing.Point(350, 23)
        Me.RB_Gruppe1.Name = "RB_Gruppe1"
        Me.RB_Gruppe1.Size = New System.Drawing.Size(60, 17)
        Me.RB_Gruppe1.TabIndex = 10
        Me.RB_Gruppe1.TabStop = True
        Me.RB_Gruppe1.Text = "Gruppe"
        Me.RB_Gruppe1.UseVisualStyleBackColor = True
        '
        'ALL1
        '
        Me.ALL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL1.Location = New System.Drawing.Point(293, 20)
        Me.ALL1.Name = "ALL1"
        Me.ALL1.Size = New System.Drawing.Size(51, 20)
        Me.ALL1.TabIndex = 9
        Me.ALL1.Text = "ALL"
        Me.ALL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ALL1.Visible = False
        '
        'Gruppe1
        '
        Me.Gruppe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe1.Location = New System.Drawing.Point(293, 20)
        Me.Gruppe1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Gruppe1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Gruppe1.Name = "Gruppe1"
        Me.Gruppe1.Size = New System.Drawing.Size(51, 20)
        Me.Gruppe1.TabIndex = 8
        Me.Gruppe1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gruppe1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Funktion1
        '
        Me.Funktion1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Funktion1.FormattingEnabled = True
        Me.Funktion1.Items.AddRange(New Object() {"Dauerlicht EIN/AUS", "Gerät EIN/AUS", "Theater EIN/AUS", "Notlichtblockierung EIN/AUS", "Dauerlicht AUS/EIN"})
        Me.Funktion1.Location = New System.Drawing.Point(143, 19)
        Me.Funktion1.Name = "Funktion1"
        Me.Funktion1.Size = New System.Drawing.Size(144, 21)
        Me.Funktion1.TabIndex = 6
        Me.Funktion1.Text = "Funktion"
        Me.ToolTip1.SetToolTip(Me.Funktion1, "Funktion wählen")
        '
        'Adresse1
        '
        Me.Adresse1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse1.Location = New System.Drawing.Point(293, 20)
        Me.Adresse1.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adresse1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse1.Name = "Adresse1"
        Me.Adresse1.Size = New System.Drawing.Size(51, 20)
        Me.Adresse1.TabIndex = 7
        Me.Adresse1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adresse1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adresse1.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.SVC_Beenden)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.SVC_Adresse)
        Me.TabPage2.Controls.Add(Me.SVC_Teach)
        Me.TabPage2.Controls.Add(Me.SVC_Send)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.SVC_Hysterese)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(547, 492)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SV-Controller"
        '
        'SVC_Beenden
        '
        Me.SVC_Beenden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SVC_Beenden.Location = New System.Drawing.Point(476, 461)
        Me.SVC_Beenden.Name = "SVC_Beenden"
        Me.SVC_Beenden.Size = New System.Drawing.Size(65, 23)
        Me.SVC_Beenden.TabIndex = 20
        Me.SVC_Beenden.Text = "Exit"
        Me.SVC_Beenden.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(390, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 20)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Adresse"
        '
        'SVC_Adresse
        '
        Me.SVC_Adresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SVC_Adresse.Location = New System.Drawing.Point(326, 29)
        Me.SVC_Adresse.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SVC_Adresse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SVC_Adresse.Name = "SVC_Adresse"
        Me.SVC_Adresse.Size = New System.Drawing.Size(58, 26)
        Me.SVC_Adresse.TabIndex = 17
        Me.SVC_Adresse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SVC_Adresse.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SVC_Teach
        '
        Me.SVC_Teach.Location = New System.Drawing.Point(326, 197)
        Me.SVC_Teach.Name = "SVC_Teach"
        Me.SVC_Teach.Size = New System.Drawing.Size(181, 23)
        Me.SVC_Teach.TabIndex = 16
        Me.SVC_Teach.Text = "Teach auslösen"
        Me.SVC_Teach.UseVisualStyleBackColor = True
        '
        'SVC_Send
        '
        Me.SVC_Send.Location = New System.Drawing.Point(326, 142)
        Me.SVC_Send.Name = "SVC_Send"
        Me.SVC_Send.Size = New System.Drawing.Size(181, 23)
        Me.SVC_Send.TabIndex = 15
        Me.SVC_Send.Text = "Einstellung senden"
        Me.SVC_Send.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(390, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 20)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Hysterese +/-%"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.EST8)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 391)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(282, 49)
        Me.GroupBox16.TabIndex = 12
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Endstromkreis 8"
        '
        'EST8
        '
        Me.EST8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EST8.FormattingEnabled = True
        Me.EST8.Items.AddRange(New Object() {"Keine Prüfung", "Fehlermeldung bei Überstrom", "Fehlermeldung bei Unterstrom", "Fehlermeldung bei außerhalb Hysterese"})
        Me.EST8.Location = New System.Drawing.Point(6, 19)
        Me.EST8.Name = "EST8"
        Me.EST8.Size = New System.Drawing.Size(244, 21)
        Me.EST8.TabIndex = 4
        Me.EST8.Text = "Fehlermeldung bei Überstrom"
        Me.ToolTip1.SetToolTip(Me.EST8, "Fehlerauslösung wählen")
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.EST7)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 336)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(282, 49)
        Me.GroupBox15.TabIndex = 12
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Endstromkreis 7"
        '
        'EST7
        '
        Me.EST7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EST7.FormattingEnabled = True
        Me.EST7.Items.AddRange(New Object() {"Keine Prüfung", "Fehlermeldung bei Überstrom", "Fehlermeldung bei Unterstrom", "Fehlermeldung bei außerhalb Hysterese"})
        Me.EST7.Location = New System.Drawing.Point(6, 19)
        Me.EST7.Name = "EST7"
        Me.EST7.Size = New System.Drawing.Size(244, 21)
        Me.EST7.TabIndex = 4
        Me.EST7.Text = "Fehlermeldung bei Überstrom"
        Me.ToolTip1.SetToolTip(Me.EST7, "Fehlerauslösung wählen")
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.EST6)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 281)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(282, 49)
        Me.GroupBox14.TabIndex = 12
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Endstromkreis 6"
        '
        'EST6
        '
        Me.EST6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EST6.FormattingEnabled = True
        Me.EST6.Items.AddRange(New Object() {"Keine Prüfung", "Fehlermeldung bei Überstrom", "Fehlermeldung bei Unterstrom", "Fehlermeldung bei außerhalb Hysterese"})
        Me.EST6.Location = New System.Drawing.Point(6, 19)
        Me.EST6.Name = "EST6"
        Me.EST6.Size = New System.Drawing.Size(244, 21)
        Me.EST6.TabIndex = 4
        Me.EST6.Text = "Fehlermeldung bei Überstrom"
        Me.ToolTip1.SetToolTip(Me.EST6, "Fehlerauslösung wählen")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.EST5)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 226)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(282, 49)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Endstromkreis 5"
        '
        'EST5
        '
        Me.EST5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EST5.FormattingEnabled = True
        Me.EST5.Items.AddRange(New Object() {"Keine Prüfung", "Fehlermeldung bei Überstrom", "Fehlermeldung bei Unterstrom", "Fehlermeldung bei außerhalb Hysterese"})
        Me.EST5.Location = New System.Drawing.Point(6, 19)
        Me.EST5.Name = "EST5"
        Me.EST5.Size = New System.Drawing.Size(244, 21)
        Me.EST5.TabIndex = 4
        Me.EST5.Text = "Fehlermeldung bei Überstrom"
        Me.ToolTip1.SetToolTip(Me.EST5, "Fehlerauslösung wählen")
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.EST4)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 171)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(282, 49)
        Me.GroupBox12.TabIndex = 12
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Endstromkreis 4"
        '
        'EST4
        '
        Me.EST4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EST4.FormattingEnabled = True
        Me.EST4.Items.AddRange(New Object() {"Keine Prüfung", "Fehlermeldung bei Überstrom", "Fehlermeldung bei Unterstrom", "Fehlermeldung bei außerhalb Hysterese"})
        Me.EST4.Location = New System.Drawing.Point(6, 19)
        Me.EST4.Name = "EST4"
        Me.EST4.Size = New System.Drawing.Size(244, 21)
        Me.EST4.TabIndex = 4
        Me.EST4.Text = "Fehlermeldung bei Überstrom"
        Me.ToolTip1.SetToolTip(Me.EST4, "Fehlerauslösung wählen")
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.EST3)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 116)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(282, 49)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Endstromkreis 3"
        '
        'EST3
        '
        Me.EST3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EST3.FormattingEnabled = True
        Me.EST3.Items.AddRange(New Object() {"Keine Prüfung", "Fehlermeldung bei Überstrom", "Fehlermeldung bei Unterstrom", "Fehlermeldung bei außerhalb Hysterese"})
        Me.EST3.Location = New System.Drawing.Point(6, 19)
        Me.EST3.Name = "EST3"
        Me.EST3.Size = New System.Drawing.Size(244, 21)
        Me.EST3.TabIndex = 4
        Me.EST3.Text = "Fehlermeldung bei Überstrom"
        Me.ToolTip1.SetToolTip(Me.EST3, "Fehlerauslösung wählen")
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.EST2)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 61)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(282, 49)
        Me.GroupBox10.TabIndex = 13
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Endstromkreis 2"
        '
        'EST2
        '
        Me.EST2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EST2.FormattingEnabled = True
        Me.EST2.Items.AddRange(New Object() {"Keine Prüfung", "Fehlermeldung bei Überstrom", "Fehlermeldung bei Unterstrom", "Fehlermeldung bei außerhalb Hysterese"})
        Me.EST2.Location = New System.Drawing.Point(6, 19)
        Me.EST2.Name = "EST2"
        Me.EST2.Size = New System.Drawing.Size(244, 21)
        Me.EST2.TabIndex = 4
        Me.EST2.Text = "Fehlermeldung bei Überstrom"
        Me.ToolTip1.SetToolTip(Me.EST2, "Fehlerauslösung wählen")
        '
        'SVC_Hysterese
        '
        Me.SVC_Hysterese.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SVC_Hysterese.Location = New System.Drawing.Point(326, 76)
        Me.SVC_Hysterese.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SVC_Hysterese.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SVC_Hysterese.Name = "SVC_Hysterese"
        Me.SVC_Hysterese.Size = New System.Drawing.Size(58, 26)
        Me.SVC_Hysterese.TabIndex = 12
        Me.SVC_Hysterese.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SVC_Hysterese.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.EST1)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(282, 49)
        Me.GroupBox9.TabIndex = 11
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Endstromkreis 1"
        '
        'EST1
        '
        Me.EST1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EST1.FormattingEnabled = True
        Me.EST1.Items.AddRange(New Object() {"Keine Prüfung", "Fehlermeldung bei Überstrom", "Fehlermeldung bei Unterstrom", "Fehlermeldung bei außerhalb Hysterese"})
        Me.EST1.Location = New System.Drawing.Point(6, 19)
        Me.EST1.Name = "EST1"
        Me.EST1.Size = New System.Drawing.Size(244, 21)
        Me.EST1.TabIndex = 4
        Me.EST1.Text = "Fehlermeldung bei Überstrom"
        Me.ToolTip1.SetToolTip(Me.EST1, "Fehlerauslösung wählen")
        '
        'Konfigurator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 530)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Konfigurator"
        Me.Text = "Konfigurator"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.Gruppe8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresse8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.Gruppe7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresse7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Gruppe6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresse6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Gruppe5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresse5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Gruppe4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresse4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Gruppe3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresse3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Gruppe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresse2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Gruppe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Adresse1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.SVC_Adresse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.SVC_Hysterese, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GetConfig As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ModulAdresse As ComboBox
    Friend WithEvents Aktor1 As ComboBox
    Friend WithEvents SetConfig As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RB_ALL1 As RadioButton
    Friend WithEvents RB_Adresse1 As RadioButton
    Friend WithEvents RB_Gruppe1 As RadioButton
    Friend WithEvents ALL1 As TextBox
    Friend WithEvents Gruppe1 As NumericUpDown
    Friend WithEvents Funktion1 As ComboBox
    Friend WithEvents Adresse1 As NumericUpDown
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents RB_ALL2 As RadioButton
    Friend WithEvents RB_Adresse2 As RadioButton
    Friend WithEvents RB_Gruppe2 As RadioButton
    Friend WithEvents Aktor2 As ComboBox
    Friend WithEvents ALL2 As TextBox
    Friend WithEvents Gruppe2 As NumericUpDown
    Friend WithEvents Funktion2 As ComboBox
    Friend WithEvents Adresse2 As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents RB_ALL8 As RadioButton
    Friend WithEvents RB_Adresse8 As RadioButton
    Friend WithEvents RB_Gruppe8 As RadioButton
    Friend WithEvents Aktor8 As ComboBox
    Friend WithEvents ALL8 As TextBox
    Friend WithEvents Gruppe8 As NumericUpDown
    Friend WithEvents Funktion8 As ComboBox
    Friend WithEvents Adresse8 As NumericUpDown
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents RB_ALL7 As RadioButton
    Friend WithEvents RB_Adresse7 As RadioButton
    Friend WithEvents RB_Gruppe7 As RadioButton
    Friend WithEvents Aktor7 As ComboBox
    Friend WithEvents ALL7 As TextBox
    Friend WithEvents Gruppe7 As NumericUpDown
    Friend WithEvents Funktion7 As ComboBox
    Friend WithEvents Adresse7 As NumericUpDown
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents RB_ALL6 As RadioButton
    Friend WithEvents RB_Adresse6 As RadioButton
    Friend WithEvents RB_Gruppe6 As RadioButton
    Friend WithEvents Aktor6 As ComboBox
    Friend WithEvents ALL6 As TextBox
    Friend WithEvents Gruppe6 As NumericUpDown
    Friend WithEvents Funktion6 As ComboBox
    Friend WithEvents Adresse6 As NumericUpDown
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents RB_ALL5 As RadioButton
    Friend WithEvents RB_Adresse5 As RadioButton
    Friend WithEvents RB_Gruppe5 As RadioButton
    Friend WithEvents Aktor5 As ComboBox
    Friend WithEvents ALL5 As TextBox
    Friend WithEvents Gruppe5 As NumericUpDown
    Friend WithEvents Funktion5 As ComboBox
    Friend WithEvents Adresse5 As NumericUpDown
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents RB_ALL4 As RadioButton
    Friend WithEvents RB_Adresse4 As RadioButton
    Friend WithEvents RB_Gruppe4 As RadioButton
    Friend WithEvents Aktor4 As ComboBox
    Friend WithEvents ALL4 As TextBox
    Friend WithEvents Gruppe4 As NumericUpDown
    Friend WithEvents Funktion4 As ComboBox
    Friend WithEvents Adresse4 As NumericUpDown
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents RB_ALL3 As RadioButton
    Friend WithEvents RB_Adresse3 As RadioButton
    Friend WithEvents RB_Gruppe3 As RadioButton
    Friend WithEvents Aktor3 As ComboBox
    Friend WithEvents ALL3 As TextBox
    Friend WithEvents Gruppe3 As NumericUpDown
    Friend WithEvents Funktion3 As ComboBox
    Friend WithEvents Adresse3 As NumericUpDown
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents SVC_Teach As Button
    Friend WithEvents SVC_Send As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents EST8 As ComboBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents EST7 As ComboBox
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents EST6 As ComboBox
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents EST5 As ComboBox
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents EST4 As ComboBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents EST3 As ComboBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents EST2 As ComboBox
    Friend WithEvents SVC_Hysterese As NumericUpDown
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents EST1 As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents SVC_Adresse As NumericUpDown
    Friend WithEvents LSM_Beenden As Button
    Friend WithEvents SVC_Beenden As Button
End Class
