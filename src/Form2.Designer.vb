<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Clear_RxD = New System.Windows.Forms.Button()
        Me.TermFont = New System.Windows.Forms.Button()
        Me.FontRxD = New System.Windows.Forms.FontDialog()
        Me.SendTrigger = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CrDef = New System.Windows.Forms.ComboBox()
        Me.Term = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Clear_RxD
        '
        Me.Clear_RxD.Location = New System.Drawing.Point(1418, 45)
        Me.Clear_RxD.Margin = New System.Windows.Forms.Padding(6)
        Me.Clear_RxD.Name = "Clear_RxD"
        Me.Clear_RxD.Size = New System.Drawing.Size(156, 44)
        Me.Clear_RxD.TabIndex = 35
        Me.Clear_RxD.Text = "Clear Monitor"
        Me.Clear_RxD.UseVisualStyleBackColor = True
        '
        'TermFont
        '
        Me.TermFont.Location = New System.Drawing.Point(1256, 45)
        Me.TermFont.Margin = New System.Windows.Forms.Padding(6)
        Me.TermFont.Name = "TermFont"
        Me.TermFont.Size = New System.Drawing.Size(150, 44)
        Me.TermFont.TabIndex = 34
        Me.TermFont.Text = "Font"
        Me.TermFont.UseVisualStyleBackColor = True
        '
        'FontRxD
        '
        Me.FontRxD.Color = System.Drawing.Color.Green
        '
        'SendTrigger
        '
        Me.SendTrigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendTrigger.FormattingEnabled = True
        Me.SendTrigger.Items.AddRange(New Object() {"Send with Ret", "Send immed."})
        Me.SendTrigger.Location = New System.Drawing.Point(24, 52)
        Me.SendTrigger.Margin = New System.Windows.Forms.Padding(4)
        Me.SendTrigger.Name = "SendTrigger"
        Me.SendTrigger.Size = New System.Drawing.Size(204, 37)
        Me.SendTrigger.TabIndex = 46
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(60, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 25)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Send Trigger"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(264, 17)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(173, 25)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = """Enter"" Definition"
        '
        'CrDef
        '
        Me.CrDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrDef.FormattingEnabled = True
        Me.CrDef.Items.AddRange(New Object() {"Ret = CRLF", "Ret = CR", "Ret = LF"})
        Me.CrDef.Location = New System.Drawing.Point(260, 52)
        Me.CrDef.Margin = New System.Windows.Forms.Padding(4)
        Me.CrDef.Name = "CrDef"
        Me.CrDef.Size = New System.Drawing.Size(178, 37)
        Me.CrDef.TabIndex = 48
        '
        'Term
        '
        Me.Term.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Term.Location = New System.Drawing.Point(24, 106)
        Me.Term.Margin = New System.Windows.Forms.Padding(6)
        Me.Term.Name = "Term"
        Me.Term.Size = New System.Drawing.Size(1546, 1029)
        Me.Term.TabIndex = 50
        Me.Term.Text = ""
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1622, 1150)
        Me.Controls.Add(Me.Term)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CrDef)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SendTrigger)
        Me.Controls.Add(Me.Clear_RxD)
        Me.Controls.Add(Me.TermFont)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "Form2"
        Me.Text = "Terminal"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Clear_RxD As Button
    Friend WithEvents TermFont As Button
    Friend WithEvents FontRxD As FontDialog
    Friend WithEvents SendTrigger As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents CrDef As ComboBox
    Friend WithEvents Term As RichTextBox
End Class
