<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Me.EB_LogIn = New System.Windows.Forms.Button()
        Me.EB_LogOut = New System.Windows.Forms.Button()
        Me.Adressfeld = New System.Windows.Forms.NumericUpDown()
        Me.Adresse = New System.Windows.Forms.RadioButton()
        Me.Gruppe = New System.Windows.Forms.RadioButton()
        Me.ALL = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Status = New System.Windows.Forms.Button()
        Me.PEin = New System.Windows.Forms.Button()
        Me.PAus = New System.Windows.Forms.Button()
        Me.R02 = New System.Windows.Forms.Button()
        Me.R00 = New System.Windows.Forms.Button()
        Me.R01 = New System.Windows.Forms.Button()
        Me.R03 = New System.Windows.Forms.Button()
        Me.Grp = New System.Windows.Forms.Button()
        Me.GAdr = New System.Windows.Forms.NumericUpDown()
        Me.BL = New System.Windows.Forms.Button()
        Me.DL = New System.Windows.Forms.Button()
        Me.TAus = New System.Windows.Forms.Button()
        Me.TEin = New System.Windows.Forms.Button()
        Me.SonderAus = New System.Windows.Forms.Button()
        Me.BlinkenTL = New System.Windows.Forms.Button()
        Me.BlinkenNL = New System.Windows.Forms.Button()
        Me.BlinkenDL = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TL = New System.Windows.Forms.Button()
        Me.RLE = New System.Windows.Forms.Button()
        Me.Beenden = New System.Windows.Forms.Button()
        Me.Aus = New System.Windows.Forms.Button()
        Me.Ein = New System.Windows.Forms.Button()
        CType(Me.Adressfeld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GAdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'EB_LogIn
        '
        Me.EB_LogIn.Location = New System.Drawing.Point(12, 12)
        Me.EB_LogIn.Name = "EB_LogIn"
        Me.EB_LogIn.Size = New System.Drawing.Size(81, 38)
        Me.EB_LogIn.TabIndex = 0
        Me.EB_LogIn.Text = "EmLOC-Bus Login"
        Me.EB_LogIn.UseVisualStyleBackColor = True
        '
        'EB_LogOut
        '
        Me.EB_LogOut.BackColor = System.Drawing.Color.OrangeRed
        Me.EB_LogOut.Location = New System.Drawing.Point(12, 51)
        Me.EB_LogOut.Name = "EB_LogOut"
        Me.EB_LogOut.Size = New System.Drawing.Size(81, 42)
        Me.EB_LogOut.TabIndex = 1
        Me.EB_LogOut.Text = "EmLOC-Bus Logout"
        Me.EB_LogOut.UseVisualStyleBackColor = False
        '
        'Adressfeld
        '
        Me.Adressfeld.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adressfeld.Location = New System.Drawing.Point(6, 87)
        Me.Adressfeld.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Adressfeld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Adressfeld.Name = "Adressfeld"
        Me.Adressfeld.Size = New System.Drawing.Size(60, 29)
        Me.Adressfeld.TabIndex = 3
        Me.Adressfeld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Adressfeld.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Adresse
        '
        Me.Adresse.AutoSize = True
        Me.Adresse.Checked = True
        Me.Adresse.Location = New System.Drawing.Point(6, 19)
        Me.Adresse.Name = "Adresse"
        Me.Adresse.Size = New System.Drawing.Size(63, 17)
        Me.Adresse.TabIndex = 4
        Me.Adresse.TabStop = True
        Me.Adresse.Text = "Adresse"
        Me.Adresse.UseVisualStyleBackColor = True
        '
        'Gruppe
        '
        Me.Gruppe.AutoSize = True
        Me.Gruppe.Location = New System.Drawing.Point(6, 41)
        Me.Gruppe.Name = "Gruppe"
        Me.Gruppe.Size = New System.Drawing.Size(60, 17)
        Me.Gruppe.TabIndex = 5
        Me.Gruppe.Text = "Gruppe"
        Me.Gruppe.UseVisualStyleBackColor = True
        '
        'ALL
        '
        Me.ALL.AutoSize = True
        Me.ALL.Location = New System.Drawing.Point(6, 64)
        Me.ALL.Name = "ALL"
        Me.ALL.Size = New System.Drawing.Size(44, 17)
        Me.ALL.TabIndex = 6
        Me.ALL.Text = "ALL"
        Me.ALL.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Adressfeld)
        Me.GroupBox1.Controls.Add(Me.ALL)
        Me.GroupBox1.Controls.Add(Me.Adresse)
        Me.GroupBox1.Controls.Add(Me.Gruppe)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(12, 99)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(81, 126)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Empfänger"
        '
        'Status
        '
        Me.Status.Location = New System.Drawing.Point(3, 10)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(103, 23)
        Me.Status.TabIndex = 9
        Me.Status.Text = "Status"
        Me.Status.UseVisualStyleBackColor = True
        '
        'PEin
        '
        Me.PEin.Location = New System.Drawing.Point(3, 68)
        Me.PEin.Name = "PEin"
        Me.PEin.Size = New System.Drawing.Size(103, 23)
        Me.PEin.TabIndex = 10
        Me.PEin.Text = "Prüfen EIN"
        Me.PEin.UseVisualStyleBackColor = True
        '
        'PAus
        '
        Me.PAus.Location = New System.Drawing.Point(112, 68)
        Me.PAus.Name = "PAus"
        Me.PAus.Size = New System.Drawing.Size(103, 23)
        Me.PAus.TabIndex = 11
        Me.PAus.Text = "Prüfen AUS"
        Me.PAus.UseVisualStyleBackColor = True
        '
        'R02
        '
        Me.R02.Location = New System.Drawing.Point(112, 39)
        Me.R02.Name = "R02"
        Me.R02.Size = New System.Drawing.Size(103, 23)
        Me.R02.TabIndex = 12
        Me.R02.Text = "R02 Res EEP"
        Me.R02.UseVisualStyleBackColor = True
        '
        'R00
        '
        Me.R00.Location = New System.Drawing.Point(3, 39)
        Me.R00.Name = "R00"
        Me.R00.Size = New System.Drawing.Size(103, 23)
        Me.R00.TabIndex = 13
        Me.R00.Text = "R00 Reset"
        Me.R00.UseVisualStyleBackColor = True
        '
        'R01
        '
        Me.R01.Enabled = False
        Me.R01.Location = New System.Drawing.Point(12, 265)
        Me.R01.Name = "R01"
        Me.R01.Size = New System.Drawing.Size(81, 23)
        Me.R01.TabIndex = 14
        Me.R01.Text = "R01 Monitor"
        Me.R01.UseVisualStyleBackColor = True
        Me.R01.Visible = False
        '
        'R03
        '
        Me.R03.Location = New System.Drawing.Point(3, 155)
        Me.R03.Name = "R03"
        Me.R03.Size = New System.Drawing.Size(103, 23)
        Me.R03.TabIndex = 15
        Me.R03.Text = "R03 Werk"
        Me.R03.UseVisualStyleBackColor = True
        '
        'Grp
        '
        Me.Grp.Location = New System.Drawing.Point(164, 10)
        Me.Grp.Name = "Grp"
        Me.Grp.Size = New System.Drawing.Size(51, 23)
        Me.Grp.TabIndex = 16
        Me.Grp.Text = "Gruppe"
        Me.Grp.UseVisualStyleBackColor = True
        '
        'GAdr
        '
        Me.GAdr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GAdr.Location = New System.Drawing.Point(112, 11)
        Me.GAdr.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GAdr.Name = "GAdr"
        Me.GAdr.Size = New System.Drawing.Size(46, 21)
        Me.GAdr.TabIndex = 17
        '
        'BL
        '
        Me.BL.Location = New System.Drawing.Point(112, 126)
        Me.BL.Name = "BL"
        Me.BL.Size = New System.Drawing.Size(103, 23)
        Me.BL.TabIndex = 19
        Me.BL.Text = "BL-Betrieb"
        Me.BL.UseVisualStyleBackColor = True
        '
        'DL
        '
        Me.DL.Location = New System.Drawing.Point(3, 126)
        Me.DL.Name = "DL"
        Me.DL.Size = New System.Drawing.Size(103, 23)
        Me.DL.TabIndex = 18
        Me.DL.Text = "DL-Betrieb"
        Me.DL.UseVisualStyleBackColor = True
        '
        'TAus
        '
        Me.TAus.Location = New System.Drawing.Point(112, 185)
        Me.TAus.Name = "TAus"
        Me.TAus.Size = New System.Drawing.Size(103, 23)
        Me.TAus.TabIndex = 21
        Me.TAus.Text = "BDT AUS"
        Me.TAus.UseVisualStyleBackColor = True
        '
        'TEin
        '
        Me.TEin.Location = New System.Drawing.Point(3, 185)
        Me.TEin.Name = "TEin"
        Me.TEin.Size = New System.Drawing.Size(103, 23)
        Me.TEin.TabIndex = 20
        Me.TEin.Text = "BDT EIN"
        Me.TEin.UseVisualStyleBackColor = True
        '
        'SonderAus
        '
        Me.SonderAus.Location = New System.Drawing.Point(112, 214)
        Me.SonderAus.Name = "SonderAus"
        Me.SonderAus.Size = New System.Drawing.Size(103, 23)
        Me.SonderAus.TabIndex = 25
        Me.SonderAus.Text = "Sonder AUS"
        Me.SonderAus.UseVisualStyleBackColor = True
        '
        'BlinkenTL
        '
        Me.BlinkenTL.Location = New System.Drawing.Point(3, 214)
        Me.BlinkenTL.Name = "BlinkenTL"
        Me.BlinkenTL.Size = New System.Drawing.Size(103, 23)
        Me.BlinkenTL.TabIndex = 24
        Me.BlinkenTL.Text = "Sond. Blinken TL"
        Me.BlinkenTL.UseVisualStyleBackColor = True
        '
        'BlinkenNL
        '
        Me.BlinkenNL.Location = New System.Drawing.Point(112, 97)
        Me.BlinkenNL.Name = "BlinkenNL"
        Me.BlinkenNL.Size = New System.Drawing.Size(103, 23)
        Me.BlinkenNL.TabIndex = 23
        Me.BlinkenNL.Text = "Sond. Blinken NL"
        Me.BlinkenNL.UseVisualStyleBackColor = True
        '
        'BlinkenDL
        '
        Me.BlinkenDL.Location = New System.Drawing.Point(3, 97)
        Me.BlinkenDL.Name = "BlinkenDL"
        Me.BlinkenDL.Size = New System.Drawing.Size(103, 23)
        Me.BlinkenDL.TabIndex = 22
        Me.BlinkenDL.Text = "Sond. Blinken DL"
        Me.BlinkenDL.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Aus)
        Me.GroupBox2.Controls.Add(Me.Ein)
        Me.GroupBox2.Controls.Add(Me.TL)
        Me.GroupBox2.Controls.Add(Me.Status)
        Me.GroupBox2.Controls.Add(Me.SonderAus)
        Me.GroupBox2.Controls.Add(Me.PEin)
        Me.GroupBox2.Controls.Add(Me.BlinkenTL)
        Me.GroupBox2.Controls.Add(Me.PAus)
        Me.GroupBox2.Controls.Add(Me.BlinkenNL)
        Me.GroupBox2.Controls.Add(Me.R02)
        Me.GroupBox2.Controls.Add(Me.BlinkenDL)
        Me.GroupBox2.Controls.Add(Me.R00)
        Me.GroupBox2.Controls.Add(Me.TAus)
        Me.GroupBox2.Controls.Add(Me.TEin)
        Me.GroupBox2.Controls.Add(Me.R03)
        Me.GroupBox2.Controls.Add(Me.BL)
        Me.GroupBox2.Controls.Add(Me.Grp)
        Me.GroupBox2.Controls.Add(Me.DL)
        Me.GroupBox2.Controls.Add(Me.GAdr)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(99, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(221, 388)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        '
        'TL
        '
        Me.TL.Location = New System.Drawing.Point(112, 155)
        Me.TL.Name = "TL"
        Me.TL.Size = New System.Drawing.Size(103, 23)
        Me.TL.TabIndex = 26
        Me.TL.Text = "TL-Betrieb"
        Me.TL.UseVisualStyleBackColor = True
        '
        'RLE
        '
        Me.RLE.Enabled = False
        Me.RLE.Location = New System.Drawing.Point(12, 294)
        Me.RLE.Name = "RLE"
        Me.RLE.Size = New System.Drawing.Size(81, 23)
        Me.RLE.TabIndex = 31
        Me.RLE.Text = "r le EmLOC"
        Me.RLE.UseVisualStyleBackColor = True
        Me.RLE.Visible = False
        '
        'Beenden
        '
        Me.Beenden.Location = New System.Drawing.Point(12, 364)
        Me.Beenden.Name = "Beenden"
        Me.Beenden.Size = New System.Drawing.Size(75, 23)
        Me.Beenden.TabIndex = 28
        Me.Beenden.Text = "Beenden"
        Me.Beenden.UseVisualStyleBackColor = True
        '
        'Aus
        '
        Me.Aus.Location = New System.Drawing.Point(112, 243)
        Me.Aus.Name = "Aus"
        Me.Aus.Size = New System.Drawing.Size(103, 23)
        Me.Aus.TabIndex = 28
        Me.Aus.Text = "Ausschalten"
        Me.Aus.UseVisualStyleBackColor = True
        '
        'Ein
        '
        Me.Ein.Location = New System.Drawing.Point(3, 243)
        Me.Ein.Name = "Ein"
        Me.Ein.Size = New System.Drawing.Size(103, 23)
        Me.Ein.TabIndex = 27
        Me.Ein.Text = "Einschalten"
        Me.Ein.UseVisualStyleBackColor = True
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 401)
        Me.ControlBox = False
        Me.Controls.Add(Me.RLE)
        Me.Controls.Add(Me.Beenden)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.EB_LogOut)
        Me.Controls.Add(Me.EB_LogIn)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.R01)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form11"
        Me.Text = "Expertenmenü"
        CType(Me.Adressfeld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GAdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EB_LogIn As System.Windows.Forms.Button
    Friend WithEvents EB_LogOut As System.Windows.Forms.Button
    Friend WithEvents Adressfeld As System.Windows.Forms.NumericUpDown
    Friend WithEvents Adresse As System.Windows.Forms.RadioButton
    Friend WithEvents Gruppe As System.Windows.Forms.RadioButton
    Friend WithEvents ALL As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Status As System.Windows.Forms.Button
    Friend WithEvents PEin As System.Windows.Forms.Button
    Friend WithEvents PAus As System.Windows.Forms.Button
    Friend WithEvents R02 As System.Windows.Forms.Button
    Friend WithEvents R00 As System.Windows.Forms.Button
    Friend WithEvents R01 As System.Windows.Forms.Button
    Friend WithEvents R03 As System.Windows.Forms.Button
    Friend WithEvents Grp As System.Windows.Forms.Button
    Friend WithEvents GAdr As System.Windows.Forms.NumericUpDown
    Friend WithEvents BL As System.Windows.Forms.Button
    Friend WithEvents DL As System.Windows.Forms.Button
    Friend WithEvents TAus As System.Windows.Forms.Button
    Friend WithEvents TEin As System.Windows.Forms.Button
    Friend WithEvents SonderAus As System.Windows.Forms.Button
    Friend WithEvents BlinkenTL As System.Windows.Forms.Button
    Friend WithEvents BlinkenNL As System.Windows.Forms.Button
    Friend WithEvents BlinkenDL As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Beenden As System.Windows.Forms.Button
    Friend WithEvents TL As System.Windows.Forms.Button
    Friend WithEvents RLE As System.Windows.Forms.Button
    Friend WithEvents Aus As System.Windows.Forms.Button
    Friend WithEvents Ein As System.Windows.Forms.Button
End Class
