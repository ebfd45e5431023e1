<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.WInit = New System.Windows.Forms.Button()
        Me.ClearAlarm = New System.Windows.Forms.Button()
        Me.ClearPB = New System.Windows.Forms.Button()
        Me.APE_Erz = New System.Windows.Forms.Button()
        Me.AG_Erz = New System.Windows.Forms.Button()
        Me.SN_Erz = New System.Windows.Forms.Button()
        Me.ConnectTMon = New System.Windows.Forms.Button()
        Me.StopFind = New System.Windows.Forms.Button()
        Me.FindAll = New System.Windows.Forms.Button()
        Me.StopTest = New System.Windows.Forms.Button()
        Me.StartAT = New System.Windows.Forms.Button()
        Me.StartAP = New System.Windows.Forms.Button()
        Me.ConnectEZ3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SN = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AG = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AP = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.AT = New System.Windows.Forms.NumericUpDown()
        Me.ATE_Erz = New System.Windows.Forms.Button()
        Me.ClearUnits = New System.Windows.Forms.Button()
        Me.ListUnits = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TRCount = New System.Windows.Forms.NumericUpDown()
        Me.RecallCount = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TRTime = New System.Windows.Forms.NumericUpDown()
        Me.RecallTime = New System.Windows.Forms.Button()
        Me.SaveSv = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.AP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.AT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TRCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WInit
        '
        Me.WInit.Location = New System.Drawing.Point(133, 71)
        Me.WInit.Name = "WInit"
        Me.WInit.Size = New System.Drawing.Size(104, 23)
        Me.WInit.TabIndex = 37
        Me.WInit.Text = "Werksinit"
        Me.WInit.UseVisualStyleBackColor = True
        '
        'ClearAlarm
        '
        Me.ClearAlarm.Location = New System.Drawing.Point(133, 129)
        Me.ClearAlarm.Name = "ClearAlarm"
        Me.ClearAlarm.Size = New System.Drawing.Size(104, 23)
        Me.ClearAlarm.TabIndex = 36
        Me.ClearAlarm.Text = "Clear Alarm"
        Me.ClearAlarm.UseVisualStyleBackColor = True
        '
        'ClearPB
        '
        Me.ClearPB.Location = New System.Drawing.Point(133, 158)
        Me.ClearPB.Name = "ClearPB"
        Me.ClearPB.Size = New System.Drawing.Size(104, 23)
        Me.ClearPB.TabIndex = 35
        Me.ClearPB.Text = "Clear Prüfbuch"
        Me.ClearPB.UseVisualStyleBackColor = True
        '
        'APE_Erz
        '
        Me.APE_Erz.Location = New System.Drawing.Point(121, 18)
        Me.APE_Erz.Name = "APE_Erz"
        Me.APE_Erz.Size = New System.Drawing.Size(104, 23)
        Me.APE_Erz.TabIndex = 29
        Me.APE_Erz.Text = "Erzeugen"
        Me.APE_Erz.UseVisualStyleBackColor = True
        '
        'AG_Erz
        '
        Me.AG_Erz.Location = New System.Drawing.Point(121, 18)
        Me.AG_Erz.Name = "AG_Erz"
        Me.AG_Erz.Size = New System.Drawing.Size(104, 23)
        Me.AG_Erz.TabIndex = 28
        Me.AG_Erz.Text = "Erzeugen"
        Me.AG_Erz.UseVisualStyleBackColor = True
        '
        'SN_Erz
        '
        Me.SN_Erz.Location = New System.Drawing.Point(121, 16)
        Me.SN_Erz.Name = "SN_Erz"
        Me.SN_Erz.Size = New System.Drawing.Size(104, 23)
        Me.SN_Erz.TabIndex = 27
        Me.SN_Erz.Text = "Erzeugen"
        Me.SN_Erz.UseVisualStyleBackColor = True
        '
        'ConnectTMon
        '
        Me.ConnectTMon.Location = New System.Drawing.Point(133, 12)
        Me.ConnectTMon.Name = "ConnectTMon"
        Me.ConnectTMon.Size = New System.Drawing.Size(104, 23)
        Me.ConnectTMon.TabIndex = 26
        Me.ConnectTMon.Text = "Connect TMonitor"
        Me.ConnectTMon.UseVisualStyleBackColor = True
        '
        'StopFind
        '
        Me.StopFind.Location = New System.Drawing.Point(12, 187)
        Me.StopFind.Name = "StopFind"
        Me.StopFind.Size = New System.Drawing.Size(104, 23)
        Me.StopFind.TabIndex = 25
        Me.StopFind.Text = "Stop Autofind"
        Me.StopFind.UseVisualStyleBackColor = True
        '
        'FindAll
        '
        Me.FindAll.Location = New System.Drawing.Point(12, 158)
        Me.FindAll.Name = "FindAll"
        Me.FindAll.Size = New System.Drawing.Size(104, 23)
        Me.FindAll.TabIndex = 24
        Me.FindAll.Text = "Autofind"
        Me.FindAll.UseVisualStyleBackColor = True
        '
        'StopTest
        '
        Me.StopTest.Location = New System.Drawing.Point(12, 129)
        Me.StopTest.Name = "StopTest"
        Me.StopTest.Size = New System.Drawing.Size(104, 23)
        Me.StopTest.TabIndex = 23
        Me.StopTest.Text = "Stop Test"
        Me.StopTest.UseVisualStyleBackColor = True
        '
        'StartAT
        '
        Me.StartAT.Location = New System.Drawing.Point(12, 100)
        Me.StartAT.Name = "StartAT"
        Me.StartAT.Size = New System.Drawing.Size(104, 23)
        Me.StartAT.TabIndex = 22
        Me.StartAT.Text = "Start AT"
        Me.StartAT.UseVisualStyleBackColor = True
        '
        'StartAP
        '
        Me.StartAP.Location = New System.Drawing.Point(12, 19)
        Me.StartAP.Name = "StartAP"
        Me.StartAP.Size = New System.Drawing.Size(104, 23)
        Me.StartAP.TabIndex = 21
        Me.StartAP.Text = "Start AP"
        Me.StartAP.UseVisualStyleBackColor = True
        '
        'ConnectEZ3
        '
        Me.ConnectEZ3.Location = New System.Drawing.Point(8, 12)
        Me.ConnectEZ3.Name = "ConnectEZ3"
        Me.ConnectEZ3.Size = New System.Drawing.Size(104, 23)
        Me.ConnectEZ3.TabIndex = 20
        Me.ConnectEZ3.Text = "Connect ZMonitor"
        Me.ConnectEZ3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SN)
        Me.GroupBox1.Controls.Add(Me.SN_Erz)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 271)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 45)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seriennummer"
        '
        'SN
        '
        Me.SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN.Location = New System.Drawing.Point(6, 18)
        Me.SN.Name = "SN"
        Me.SN.Size = New System.Drawing.Size(94, 22)
        Me.SN.TabIndex = 45
        Me.SN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AG)
        Me.GroupBox2.Controls.Add(Me.AG_Erz)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 322)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 47)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Anzahl Geräte erzeugen"
        '
        'AG
        '
        Me.AG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AG.Location = New System.Drawing.Point(6, 20)
        Me.AG.Name = "AG"
        Me.AG.Size = New System.Drawing.Size(94, 22)
        Me.AG.TabIndex = 44
        Me.AG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.AP)
        Me.GroupBox3.Controls.Add(Me.APE_Erz)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 375)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(232, 47)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Anzahl Prüfeinträge erzeugen"
        '
        'AP
        '
        Me.AP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AP.Location = New System.Drawing.Point(6, 20)
        Me.AP.Name = "AP"
        Me.AP.Size = New System.Drawing.Size(94, 22)
        Me.AP.TabIndex = 45
        Me.AP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.AT)
        Me.GroupBox4.Controls.Add(Me.ATE_Erz)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 428)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(232, 47)
        Me.GroupBox4.TabIndex = 43
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Anzahl Testeinträge erzeugen"
        '
        'AT
        '
        Me.AT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AT.Location = New System.Drawing.Point(6, 19)
        Me.AT.Name = "AT"
        Me.AT.Size = New System.Drawing.Size(94, 22)
        Me.AT.TabIndex = 45
        Me.AT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ATE_Erz
        '
        Me.ATE_Erz.Location = New System.Drawing.Point(121, 17)
        Me.ATE_Erz.Name = "ATE_Erz"
        Me.ATE_Erz.Size = New System.Drawing.Size(104, 23)
        Me.ATE_Erz.TabIndex = 29
        Me.ATE_Erz.Text = "Erzeugen"
        Me.ATE_Erz.UseVisualStyleBackColor = True
        '
        'ClearUnits
        '
        Me.ClearUnits.Location = New System.Drawing.Point(133, 187)
        Me.ClearUnits.Name = "ClearUnits"
        Me.ClearUnits.Size = New System.Drawing.Size(104, 23)
        Me.ClearUnits.TabIndex = 45
        Me.ClearUnits.Text = "Clear Geräte"
        Me.ClearUnits.UseVisualStyleBackColor = True
        '
        'ListUnits
        '
        Me.ListUnits.Location = New System.Drawing.Point(133, 100)
        Me.ListUnits.Name = "ListUnits"
        Me.ListUnits.Size = New System.Drawing.Size(104, 23)
        Me.ListUnits.TabIndex = 44
        Me.ListUnits.Text = "Geräteliste"
        Me.ListUnits.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.SaveSv)
        Me.GroupBox5.Controls.Add(Me.TRCount)
        Me.GroupBox5.Controls.Add(Me.RecallCount)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.TRTime)
        Me.GroupBox5.Controls.Add(Me.RecallTime)
        Me.GroupBox5.Controls.Add(Me.GroupBox4)
        Me.GroupBox5.Controls.Add(Me.GroupBox3)
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.StartAP)
        Me.GroupBox5.Location = New System.Drawing.Point(0, 52)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(248, 481)
        Me.GroupBox5.TabIndex = 46
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ZMonitor-Bereich"
        '
        'TRCount
        '
        Me.TRCount.Location = New System.Drawing.Point(133, 196)
        Me.TRCount.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.TRCount.Name = "TRCount"
        Me.TRCount.Size = New System.Drawing.Size(72, 20)
        Me.TRCount.TabIndex = 48
        Me.TRCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TRCount.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'RecallCount
        '
        Me.RecallCount.Location = New System.Drawing.Point(12, 193)
        Me.RecallCount.Name = "RecallCount"
        Me.RecallCount.Size = New System.Drawing.Size(104, 23)
        Me.RecallCount.TabIndex = 47
        Me.RecallCount.Text = "Recall Count"
        Me.RecallCount.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(209, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Min."
        '
        'TRTime
        '
        Me.TRTime.Location = New System.Drawing.Point(133, 167)
        Me.TRTime.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.TRTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TRTime.Name = "TRTime"
        Me.TRTime.Size = New System.Drawing.Size(72, 20)
        Me.TRTime.TabIndex = 45
        Me.TRTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TRTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RecallTime
        '
        Me.RecallTime.Location = New System.Drawing.Point(12, 164)
        Me.RecallTime.Name = "RecallTime"
        Me.RecallTime.Size = New System.Drawing.Size(104, 23)
        Me.RecallTime.TabIndex = 44
        Me.RecallTime.Text = "Recall Time"
        Me.RecallTime.UseVisualStyleBackColor = True
        '
        'SaveSv
        '
        Me.SaveSv.Location = New System.Drawing.Point(12, 222)
        Me.SaveSv.Name = "SaveSv"
        Me.SaveSv.Size = New System.Drawing.Size(104, 23)
        Me.SaveSv.TabIndex = 49
        Me.SaveSv.Text = "Save SV"
        Me.SaveSv.UseVisualStyleBackColor = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 530)
        Me.Controls.Add(Me.ClearUnits)
        Me.Controls.Add(Me.ListUnits)
        Me.Controls.Add(Me.WInit)
        Me.Controls.Add(Me.ClearAlarm)
        Me.Controls.Add(Me.ClearPB)
        Me.Controls.Add(Me.ConnectTMon)
        Me.Controls.Add(Me.StopFind)
        Me.Controls.Add(Me.FindAll)
        Me.Controls.Add(Me.StopTest)
        Me.Controls.Add(Me.StartAT)
        Me.Controls.Add(Me.ConnectEZ3)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form6"
        Me.Text = "Z-Monitor EZ3"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.SN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.AG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.AP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.AT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TRCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WInit As Button
    Friend WithEvents ClearAlarm As Button
    Friend WithEvents ClearPB As Button
    Friend WithEvents APE_Erz As Button
    Friend WithEvents AG_Erz As Button
    Friend WithEvents SN_Erz As Button
    Friend WithEvents ConnectTMon As Button
    Friend WithEvents StopFind As Button
    Friend WithEvents FindAll As Button
    Friend WithEvents StopTest As Button
    Friend WithEvents StartAT As Button
    Friend WithEvents StartAP As Button
    Friend WithEvents ConnectEZ3 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents SN As NumericUpDown
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents AG As NumericUpDown
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents AP As NumericUpDown
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents AT As NumericUpDown
    Friend WithEvents ATE_Erz As Button
    Friend WithEvents ClearUnits As Button
    Friend WithEvents ListUnits As Button
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TRTime As NumericUpDown
    Friend WithEvents RecallTime As Button
    Friend WithEvents TRCount As NumericUpDown
    Friend WithEvents RecallCount As Button
    Friend WithEvents SaveSv As Button
End Class
