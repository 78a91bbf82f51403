<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WPAControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbCustom = New System.Windows.Forms.GroupBox()
        Me.panelCustom = New System.Windows.Forms.Panel()
        Me.cbSymbols = New System.Windows.Forms.CheckBox()
        Me.cbNumbers = New System.Windows.Forms.CheckBox()
        Me.cbLetters = New System.Windows.Forms.CheckBox()
        Me.combChars = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numLength = New System.Windows.Forms.NumericUpDown()
        Me.lblSecurityType = New System.Windows.Forms.Label()
        Me.btnGenerate = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.gbRandom = New System.Windows.Forms.GroupBox()
        Me.btnGenerateRandom = New System.Windows.Forms.Button()
        Me.cbSecurityType = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnClipboard = New System.Windows.Forms.Button()
        Me.txtSecurityCode = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbCustom.SuspendLayout()
        Me.panelCustom.SuspendLayout()
        CType(Me.numLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRandom.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbCustom
        '
        Me.gbCustom.Controls.Add(Me.panelCustom)
        Me.gbCustom.Controls.Add(Me.combChars)
        Me.gbCustom.Controls.Add(Me.Label2)
        Me.gbCustom.Controls.Add(Me.numLength)
        Me.gbCustom.Controls.Add(Me.lblSecurityType)
        Me.gbCustom.Controls.Add(Me.btnGenerate)
        Me.gbCustom.Controls.Add(Me.Label5)
        Me.gbCustom.ForeColor = System.Drawing.Color.DodgerBlue
        Me.gbCustom.Location = New System.Drawing.Point(3, 3)
        Me.gbCustom.Name = "gbCustom"
        Me.gbCustom.Size = New System.Drawing.Size(559, 86)
        Me.gbCustom.TabIndex = 41
        Me.gbCustom.TabStop = False
        Me.gbCustom.Text = "Custom WPA Key Generator"
        '
        'panelCustom
        '
        Me.panelCustom.Controls.Add(Me.cbSymbols)
        Me.panelCustom.Controls.Add(Me.cbNumbers)
        Me.panelCustom.Controls.Add(Me.cbLetters)
        Me.panelCustom.ForeColor = System.Drawing.Color.Black
        Me.panelCustom.Location = New System.Drawing.Point(56, 53)
        Me.panelCustom.Name = "panelCustom"
        Me.panelCustom.Size = New System.Drawing.Size(303, 26)
        Me.panelCustom.TabIndex = 45
        '
        'cbSymbols
        '
        Me.cbSymbols.AutoSize = True
        Me.cbSymbols.Location = New System.Drawing.Point(209, 3)
        Me.cbSymbols.Name = "cbSymbols"
        Me.cbSymbols.Size = New System.Drawing.Size(78, 21)
        Me.cbSymbols.TabIndex = 2
        Me.cbSymbols.Text = "Symbols"
        Me.cbSymbols.UseVisualStyleBackColor = True
        '
        'cbNumbers
        '
        Me.cbNumbers.AutoSize = True
        Me.cbNumbers.Location = New System.Drawing.Point(103, 3)
        Me.cbNumbers.Name = "cbNumbers"
        Me.cbNumbers.Size = New System.Drawing.Size(83, 21)
        Me.cbNumbers.TabIndex = 1
        Me.cbNumbers.Text = "Numbers"
        Me.cbNumbers.UseVisualStyleBackColor = True
        '
        'cbLetters
        '
        Me.cbLetters.AutoSize = True
        Me.cbLetters.Checked = True
        Me.cbLetters.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbLetters.Location = New System.Drawing.Point(9, 3)
        Me.cbLetters.Name = "cbLetters"
        Me.cbLetters.Size = New System.Drawing.Size(68, 21)
        Me.cbLetters.TabIndex = 0
        Me.cbLetters.Text = "Letters"
        Me.cbLetters.UseVisualStyleBackColor = True
        '
        'combChars
        '
        Me.combChars.ForeColor = System.Drawing.Color.Black
        Me.combChars.FormattingEnabled = True
        Me.combChars.Items.AddRange(New Object() {"All", "Custom"})
        Me.combChars.Location = New System.Drawing.Point(343, 22)
        Me.combChars.Name = "combChars"
        Me.combChars.Size = New System.Drawing.Size(104, 25)
        Me.combChars.TabIndex = 44
        Me.combChars.Text = "All"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(286, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Casino:"
        '
        'numLength
        '
        Me.numLength.ForeColor = System.Drawing.Color.Black
        Me.numLength.Location = New System.Drawing.Point(65, 22)
        Me.numLength.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.numLength.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.numLength.Name = "numLength"
        Me.numLength.Size = New System.Drawing.Size(128, 25)
        Me.numLength.TabIndex = 42
        Me.numLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numLength.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'lblSecurityType
        '
        Me.lblSecurityType.AutoSize = True
        Me.lblSecurityType.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblSecurityType.Location = New System.Drawing.Point(199, 26)
        Me.lblSecurityType.Name = "lblSecurityType"
        Me.lblSecurityType.Size = New System.Drawing.Size(43, 17)
        Me.lblSecurityType.TabIndex = 3
        Me.lblSecurityType.Text = "64-bit"
        Me.lblSecurityType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGenerate
        '
        Me.btnGenerate.ForeColor = System.Drawing.Color.Black
        Me.btnGenerate.Location = New System.Drawing.Point(453, 19)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(100, 30)
        Me.btnGenerate.TabIndex = 2
        Me.btnGenerate.Text = "Generate"
        Me.btnGenerate.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Length:"
        '
        'gbRandom
        '
        Me.gbRandom.Controls.Add(Me.btnGenerateRandom)
        Me.gbRandom.Controls.Add(Me.cbSecurityType)
        Me.gbRandom.Controls.Add(Me.Label1)
        Me.gbRandom.ForeColor = System.Drawing.Color.DodgerBlue
        Me.gbRandom.Location = New System.Drawing.Point(3, 3)
        Me.gbRandom.Name = "gbRandom"
        Me.gbRandom.Size = New System.Drawing.Size(559, 86)
        Me.gbRandom.TabIndex = 40
        Me.gbRandom.TabStop = False
        Me.gbRandom.Text = "Random WPA Key Generator"
        '
        'btnGenerateRandom
        '
        Me.btnGenerateRandom.ForeColor = System.Drawing.Color.Black
        Me.btnGenerateRandom.Location = New System.Drawing.Point(474, 32)
        Me.btnGenerateRandom.Name = "btnGenerateRandom"
        Me.btnGenerateRandom.Size = New System.Drawing.Size(79, 30)
        Me.btnGenerateRandom.TabIndex = 3
        Me.btnGenerateRandom.Text = "Generate"
        Me.btnGenerateRandom.UseVisualStyleBackColor = False
        '
        'cbSecurityType
        '
        Me.cbSecurityType.ForeColor = System.Drawing.Color.Black
        Me.cbSecurityType.FormattingEnabled = True
        Me.cbSecurityType.Items.AddRange(New Object() {"64-bit (8 Characters Length)", "160-bit (20 Characters Length)", "504-bit (63 Characters Length)"})
        Me.cbSecurityType.Location = New System.Drawing.Point(107, 36)
        Me.cbSecurityType.Name = "cbSecurityType"
        Me.cbSecurityType.Size = New System.Drawing.Size(361, 25)
        Me.cbSecurityType.TabIndex = 1
        Me.cbSecurityType.Text = "64-bit (8 Characters Length)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(7, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Security Type:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnClipboard)
        Me.GroupBox3.Controls.Add(Me.txtSecurityCode)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox3.Location = New System.Drawing.Point(3, 95)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(559, 100)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Preview Security Key"
        '
        'btnClipboard
        '
        Me.btnClipboard.ForeColor = System.Drawing.Color.Black
        Me.btnClipboard.Location = New System.Drawing.Point(414, 59)
        Me.btnClipboard.Name = "btnClipboard"
        Me.btnClipboard.Size = New System.Drawing.Size(139, 35)
        Me.btnClipboard.TabIndex = 4
        Me.btnClipboard.Text = "Copy to Clipboard"
        Me.btnClipboard.UseVisualStyleBackColor = False
        '
        'txtSecurityCode
        '
        Me.txtSecurityCode.ForeColor = System.Drawing.Color.Black
        Me.txtSecurityCode.Location = New System.Drawing.Point(54, 28)
        Me.txtSecurityCode.Name = "txtSecurityCode"
        Me.txtSecurityCode.ReadOnly = True
        Me.txtSecurityCode.Size = New System.Drawing.Size(499, 25)
        Me.txtSecurityCode.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 17)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Code:"
        '
        'WPAControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.gbRandom)
        Me.Controls.Add(Me.gbCustom)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "WPAControl"
        Me.Size = New System.Drawing.Size(565, 199)
        Me.gbCustom.ResumeLayout(False)
        Me.gbCustom.PerformLayout()
        Me.panelCustom.ResumeLayout(False)
        Me.panelCustom.PerformLayout()
        CType(Me.numLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRandom.ResumeLayout(False)
        Me.gbRandom.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbCustom As System.Windows.Forms.GroupBox
    Friend WithEvents lblSecurityType As System.Windows.Forms.Label
    Friend WithEvents btnGenerate As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents gbRandom As System.Windows.Forms.GroupBox
    Friend WithEvents btnGenerateRandom As System.Windows.Forms.Button
    Friend WithEvents cbSecurityType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClipboard As System.Windows.Forms.Button
    Friend WithEvents txtSecurityCode As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents panelCustom As System.Windows.Forms.Panel
    Friend WithEvents cbSymbols As System.Windows.Forms.CheckBox
    Friend WithEvents cbNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents cbLetters As System.Windows.Forms.CheckBox
    Friend WithEvents combChars As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
