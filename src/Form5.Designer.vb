<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.SaveND = New System.Windows.Forms.Button()
        Me.SendHN = New System.Windows.Forms.Button()
        Me.HNHex = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.HNProzent = New System.Windows.Forms.NumericUpDown()
        Me.HNAll = New System.Windows.Forms.TextBox()
        Me.HN_All = New System.Windows.Forms.RadioButton()
        Me.HN_Adr = New System.Windows.Forms.RadioButton()
        Me.HNAdr = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.SaveHD = New System.Windows.Forms.Button()
        Me.SendHD = New System.Windows.Forms.Button()
        Me.HDHex = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.HDProzent = New System.Windows.Forms.NumericUpDown()
        Me.HDAll = New System.Windows.Forms.TextBox()
        Me.HD_All = New System.Windows.Forms.RadioButton()
        Me.HD_Adr = New System.Windows.Forms.RadioButton()
        Me.HDAdr = New System.Windows.Forms.NumericUpDown()
        Me.Beenden = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BLEin = New System.Windows.Forms.Button()
        Me.DLEin = New System.Windows.Forms.Button()
        Me.TLEin = New System.Windows.Forms.Button()
        Me.SaveHT = New System.Windows.Forms.Button()
        Me.SendHT = New System.Windows.Forms.Button()
        Me.HTHex = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HTProzent = New System.Windows.Forms.NumericUpDown()
        Me.HTAll = New System.Windows.Forms.TextBox()
        Me.HT_All = New System.Windows.Forms.RadioButton()
        Me.HT_Adr = New System.Windows.Forms.RadioButton()
        Me.HTAdr = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox18.SuspendLayout()
        CType(Me.HNProzent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HNAdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.HDProzent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HDAdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HTProzent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HTAdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.SaveND)
        Me.GroupBox18.Controls.Add(Me.SendHN)
        Me.GroupBox18.Controls.Add(Me.HNHex)
        Me.GroupBox18.Controls.Add(Me.Label15)
        Me.GroupBox18.Controls.Add(Me.HNProzent)
        Me.GroupBox18.Controls.Add(Me.HNAll)
        Me.GroupBox18.Controls.Add(Me.HN_All)
        Me.GroupBox18.Controls.Add(Me.HN_Adr)
        Me.GroupBox18.Controls.Add(Me.HNAdr)
        Me.GroupBox18.Location = New System.Drawing.Point(24, 135)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox18.Size = New System.Drawing.Size(1068, 100)
        Me.GroupBox18.TabIndex = 5
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Helligkeit Notlicht"
        '
        'SaveND
        '
        Me.SaveND.Location = New System.Drawing.Point(926, 35)
        Me.SaveND.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.SaveND.Name = "SaveND"
        Me.SaveND.Size = New System.Drawing.Size(130, 44)
        Me.SaveND.TabIndex = 8
        Me.SaveND.Text = "Speichern"
        Me.SaveND.UseVisualStyleBackColor = True
        '
        'SendHN
        '
        Me.SendHN.Location = New System.Drawing.Point(820, 35)
        Me.SendHN.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.SendHN.Name = "SendHN"
        Me.SendHN.Size = New System.Drawing.Size(100, 44)
        Me.SendHN.TabIndex = 7
        Me.SendHN.Text = "Send"
        Me.SendHN.UseVisualStyleBackColor = True
        '
        'HNHex
        '
        Me.HNHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HNHex.Location = New System.Drawing.Point(724, 37)
        Me.HNHex.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HNHex.Name = "HNHex"
        Me.HNHex.ReadOnly = True
        Me.HNHex.Size = New System.Drawing.Size(80, 37)
        Me.HNHex.TabIndex = 5
        Me.HNHex.Text = "FF"
        Me.HNHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(522, 46)
        Me.Label15.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(192, 25)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "% Helligkeit = HEX"
        '
        'HNProzent
        '
        Me.HNProzent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HNProzent.Location = New System.Drawing.Point(382, 37)
        Me.HNProzent.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HNProzent.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.HNProzent.Name = "HNProzent"
        Me.HNProzent.Size = New System.Drawing.Size(128, 37)
        Me.HNProzent.TabIndex = 2
        Me.HNProzent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HNProzent.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'HNAll
        '
        Me.HNAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HNAll.Location = New System.Drawing.Point(12, 37)
        Me.HNAll.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HNAll.Name = "HNAll"
        Me.HNAll.Size = New System.Drawing.Size(114, 37)
        Me.HNAll.TabIndex = 3
        Me.HNAll.Text = "ALL"
        Me.HNAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HNAll.Visible = False
        '
        'HN_All
        '
        Me.HN_All.AutoSize = True
        Me.HN_All.Location = New System.Drawing.Point(282, 40)
        Me.HN_All.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HN_All.Name = "HN_All"
        Me.HN_All.Size = New System.Drawing.Size(81, 29)
        Me.HN_All.TabIndex = 2
        Me.HN_All.Text = "ALL"
        Me.HN_All.UseVisualStyleBackColor = True
        '
        'HN_Adr
        '
        Me.HN_Adr.AutoSize = True
        Me.HN_Adr.Checked = True
        Me.HN_Adr.Location = New System.Drawing.Point(144, 40)
        Me.HN_Adr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HN_Adr.Name = "HN_Adr"
        Me.HN_Adr.Size = New System.Drawing.Size(122, 29)
        Me.HN_Adr.TabIndex = 1
        Me.HN_Adr.TabStop = True
        Me.HN_Adr.Text = "Adresse"
        Me.HN_Adr.UseVisualStyleBackColor = True
        '
        'HNAdr
        '
        Me.HNAdr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HNAdr.Location = New System.Drawing.Point(12, 37)
        Me.HNAdr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HNAdr.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.HNAdr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HNAdr.Name = "HNAdr"
        Me.HNAdr.Size = New System.Drawing.Size(120, 37)
        Me.HNAdr.TabIndex = 0
        Me.HNAdr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HNAdr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.SaveHD)
        Me.GroupBox17.Controls.Add(Me.SendHD)
        Me.GroupBox17.Controls.Add(Me.HDHex)
        Me.GroupBox17.Controls.Add(Me.Label12)
        Me.GroupBox17.Controls.Add(Me.HDProzent)
        Me.GroupBox17.Controls.Add(Me.HDAll)
        Me.GroupBox17.Controls.Add(Me.HD_All)
        Me.GroupBox17.Controls.Add(Me.HD_Adr)
        Me.GroupBox17.Controls.Add(Me.HDAdr)
        Me.GroupBox17.Location = New System.Drawing.Point(24, 23)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox17.Size = New System.Drawing.Size(1068, 100)
        Me.GroupBox17.TabIndex = 4
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Helligkeit Dauerlicht"
        '
        'SaveHD
        '
        Me.SaveHD.Location = New System.Drawing.Point(926, 37)
        Me.SaveHD.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.SaveHD.Name = "SaveHD"
        Me.SaveHD.Size = New System.Drawing.Size(130, 44)
        Me.SaveHD.TabIndex = 8
        Me.SaveHD.Text = "Speichern"
        Me.SaveHD.UseVisualStyleBackColor = True
        '
        'SendHD
        '
        Me.SendHD.Location = New System.Drawing.Point(820, 37)
        Me.SendHD.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.SendHD.Name = "SendHD"
        Me.SendHD.Size = New System.Drawing.Size(100, 44)
        Me.SendHD.TabIndex = 7
        Me.SendHD.Text = "Send"
        Me.SendHD.UseVisualStyleBackColor = True
        '
        'HDHex
        '
        Me.HDHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDHex.Location = New System.Drawing.Point(724, 37)
        Me.HDHex.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HDHex.Name = "HDHex"
        Me.HDHex.ReadOnly = True
        Me.HDHex.Size = New System.Drawing.Size(80, 37)
        Me.HDHex.TabIndex = 5
        Me.HDHex.Text = "FF"
        Me.HDHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(522, 46)
        Me.Label12.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(192, 25)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "% Helligkeit = HEX"
        '
        'HDProzent
        '
        Me.HDProzent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDProzent.Location = New System.Drawing.Point(382, 37)
        Me.HDProzent.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HDProzent.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.HDProzent.Name = "HDProzent"
        Me.HDProzent.Size = New System.Drawing.Size(128, 37)
        Me.HDProzent.TabIndex = 2
        Me.HDProzent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HDProzent.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'HDAll
        '
        Me.HDAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDAll.Location = New System.Drawing.Point(12, 35)
        Me.HDAll.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HDAll.Name = "HDAll"
        Me.HDAll.Size = New System.Drawing.Size(114, 37)
        Me.HDAll.TabIndex = 3
        Me.HDAll.Text = "ALL"
        Me.HDAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HDAll.Visible = False
        '
        'HD_All
        '
        Me.HD_All.AutoSize = True
        Me.HD_All.Location = New System.Drawing.Point(282, 40)
        Me.HD_All.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HD_All.Name = "HD_All"
        Me.HD_All.Size = New System.Drawing.Size(81, 29)
        Me.HD_All.TabIndex = 2
        Me.HD_All.Text = "ALL"
        Me.HD_All.UseVisualStyleBackColor = True
        '
        'HD_Adr
        '
        Me.HD_Adr.AutoSize = True
        Me.HD_Adr.Checked = True
        Me.HD_Adr.Location = New System.Drawing.Point(144, 40)
        Me.HD_Adr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HD_Adr.Name = "HD_Adr"
        Me.HD_Adr.Size = New System.Drawing.Size(122, 29)
        Me.HD_Adr.TabIndex = 1
        Me.HD_Adr.TabStop = True
        Me.HD_Adr.Text = "Adresse"
        Me.HD_Adr.UseVisualStyleBackColor = True
        '
        'HDAdr
        '
        Me.HDAdr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDAdr.Location = New System.Drawing.Point(12, 37)
        Me.HDAdr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HDAdr.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.HDAdr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HDAdr.Name = "HDAdr"
        Me.HDAdr.Size = New System.Drawing.Size(120, 37)
        Me.HDAdr.TabIndex = 0
        Me.HDAdr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HDAdr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Beenden
        '
        Me.Beenden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Beenden.Location = New System.Drawing.Point(962, 429)
        Me.Beenden.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Beenden.Name = "Beenden"
        Me.Beenden.Size = New System.Drawing.Size(130, 44)
        Me.Beenden.TabIndex = 21
        Me.Beenden.Text = "Exit"
        Me.Beenden.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BLEin)
        Me.GroupBox1.Controls.Add(Me.DLEin)
        Me.GroupBox1.Controls.Add(Me.TLEin)
        Me.GroupBox1.Controls.Add(Me.SaveHT)
        Me.GroupBox1.Controls.Add(Me.SendHT)
        Me.GroupBox1.Controls.Add(Me.HTHex)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.HTProzent)
        Me.GroupBox1.Controls.Add(Me.HTAll)
        Me.GroupBox1.Controls.Add(Me.HT_All)
        Me.GroupBox1.Controls.Add(Me.HT_Adr)
        Me.GroupBox1.Controls.Add(Me.HTAdr)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 246)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.GroupBox1.Size = New System.Drawing.Size(1068, 142)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Helligkeit Theaterlicht"
        '
        'BLEin
        '
        Me.BLEin.Location = New System.Drawing.Point(724, 87)
        Me.BLEin.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.BLEin.Name = "BLEin"
        Me.BLEin.Size = New System.Drawing.Size(332, 44)
        Me.BLEin.TabIndex = 11
        Me.BLEin.Text = "Bereitschaftslicht EIN"
        Me.BLEin.UseVisualStyleBackColor = True
        '
        'DLEin
        '
        Me.DLEin.Location = New System.Drawing.Point(364, 87)
        Me.DLEin.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.DLEin.Name = "DLEin"
        Me.DLEin.Size = New System.Drawing.Size(338, 44)
        Me.DLEin.TabIndex = 10
        Me.DLEin.Text = "Dauerlicht EIN"
        Me.DLEin.UseVisualStyleBackColor = True
        '
        'TLEin
        '
        Me.TLEin.Location = New System.Drawing.Point(12, 87)
        Me.TLEin.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.TLEin.Name = "TLEin"
        Me.TLEin.Size = New System.Drawing.Size(332, 44)
        Me.TLEin.TabIndex = 9
        Me.TLEin.Text = "Theaterfunktion EIN"
        Me.TLEin.UseVisualStyleBackColor = True
        '
        'SaveHT
        '
        Me.SaveHT.Location = New System.Drawing.Point(926, 35)
        Me.SaveHT.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.SaveHT.Name = "SaveHT"
        Me.SaveHT.Size = New System.Drawing.Size(130, 44)
        Me.SaveHT.TabIndex = 8
        Me.SaveHT.Text = "Speichern"
        Me.SaveHT.UseVisualStyleBackColor = True
        '
        'SendHT
        '
        Me.SendHT.Location = New System.Drawing.Point(820, 35)
        Me.SendHT.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.SendHT.Name = "SendHT"
        Me.SendHT.Size = New System.Drawing.Size(100, 44)
        Me.SendHT.TabIndex = 7
        Me.SendHT.Text = "Send"
        Me.SendHT.UseVisualStyleBackColor = True
        '
        'HTHex
        '
        Me.HTHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HTHex.Location = New System.Drawing.Point(724, 37)
        Me.HTHex.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HTHex.Name = "HTHex"
        Me.HTHex.ReadOnly = True
        Me.HTHex.Size = New System.Drawing.Size(80, 37)
        Me.HTHex.TabIndex = 5
        Me.HTHex.Text = "FF"
        Me.HTHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(522, 46)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "% Helligkeit = HEX"
        '
        'HTProzent
        '
        Me.HTProzent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HTProzent.Location = New System.Drawing.Point(382, 37)
        Me.HTProzent.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HTProzent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HTProzent.Name = "HTProzent"
        Me.HTProzent.Size = New System.Drawing.Size(128, 37)
        Me.HTProzent.TabIndex = 2
        Me.HTProzent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HTProzent.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'HTAll
        '
        Me.HTAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HTAll.Location = New System.Drawing.Point(12, 37)
        Me.HTAll.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HTAll.Name = "HTAll"
        Me.HTAll.Size = New System.Drawing.Size(114, 37)
        Me.HTAll.TabIndex = 3
        Me.HTAll.Text = "ALL"
        Me.HTAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HTAll.Visible = False
        '
        'HT_All
        '
        Me.HT_All.AutoSize = True
        Me.HT_All.Location = New System.Drawing.Point(282, 40)
        Me.HT_All.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HT_All.Name = "HT_All"
        Me.HT_All.Size = New System.Drawing.Size(81, 29)
        Me.HT_All.TabIndex = 2
        Me.HT_All.Text = "ALL"
        Me.HT_All.UseVisualStyleBackColor = True
        '
        'HT_Adr
        '
        Me.HT_Adr.AutoSize = True
        Me.HT_Adr.Checked = True
        Me.HT_Adr.Location = New System.Drawing.Point(144, 40)
        Me.HT_Adr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HT_Adr.Name = "HT_Adr"
        Me.HT_Adr.Size = New System.Drawing.Size(122, 29)
        Me.HT_Adr.TabIndex = 1
        Me.HT_Adr.TabStop = True
        Me.HT_Adr.Text = "Adresse"
        Me.HT_Adr.UseVisualStyleBackColor = True
        '
        'HTAdr
        '
        Me.HTAdr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HTAdr.Location = New System.Drawing.Point(12, 37)
        Me.HTAdr.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.HTAdr.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.HTAdr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HTAdr.Name = "HTAdr"
        Me.HTAdr.Size = New System.Drawing.Size(120, 37)
        Me.HTAdr.TabIndex = 0
        Me.HTAdr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HTAdr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1138, 515)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Beenden)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox17)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Name = "Form5"
        Me.Text = "Spezielle Konfiguration"
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.HNProzent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HNAdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.HDProzent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HDAdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.HTProzent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HTAdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents SaveND As Button
    Friend WithEvents SendHN As Button
    Friend WithEvents HNHex As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents HNProzent As NumericUpDown
    Friend WithEvents HNAll As TextBox
    Friend WithEvents HN_All As RadioButton
    Friend WithEvents HN_Adr As RadioButton
    Friend WithEvents HNAdr As NumericUpDown
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents SaveHD As Button
    Friend WithEvents SendHD As Button
    Friend WithEvents HDHex As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents HDProzent As NumericUpDown
    Friend WithEvents HDAll As TextBox
    Friend WithEvents HD_All As RadioButton
    Friend WithEvents HD_Adr As RadioButton
    Friend WithEvents HDAdr As NumericUpDown
    Friend WithEvents Beenden As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents SaveHT As Button
    Friend WithEvents SendHT As Button
    Friend WithEvents HTHex As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents HTProzent As NumericUpDown
    Friend WithEvents HTAll As TextBox
    Friend WithEvents HT_All As RadioButton
    Friend WithEvents HT_Adr As RadioButton
    Friend WithEvents HTAdr As NumericUpDown
    Friend WithEvents BLEin As Button
    Friend WithEvents DLEin As Button
    Friend WithEvents TLEin As Button
End Class
