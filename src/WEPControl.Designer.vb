<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WEPControl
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtHex = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAscii = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbCustom = New System.Windows.Forms.GroupBox()
        Me.lblSecurityType = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblWEPCustomLength = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnGenerateWEPCustom = New System.Windows.Forms.Button()
        Me.txtPhrase = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gbRandom = New System.Windows.Forms.GroupBox()
        Me.btnGenerateRandomWEP = New System.Windows.Forms.Button()
        Me.cbSecurityType = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCopyAscii = New System.Windows.Forms.Button()
        Me.btnCopyHex = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        Me.gbCustom.SuspendLayout()
        Me.gbRandom.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnCopyHex)
        Me.GroupBox3.Controls.Add(Me.btnCopyAscii)
        Me.GroupBox3.Controls.Add(Me.txtHex)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtAscii)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox3.Location = New System.Drawing.Point(4, 95)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(558, 100)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Preview Security Key"
        '
        'txtHex
        '
        Me.txtHex.ForeColor = System.Drawing.Color.Black
        Me.txtHex.Location = New System.Drawing.Point(55, 62)
        Me.txtHex.Name = "txtHex"
        Me.txtHex.ReadOnly = True
        Me.txtHex.Size = New System.Drawing.Size(434, 25)
        Me.txtHex.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 17)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "HEX:"
        '
        'txtAscii
        '
        Me.txtAscii.ForeColor = System.Drawing.Color.Black
        Me.txtAscii.Location = New System.Drawing.Point(55, 26)
        Me.txtAscii.Name = "txtAscii"
        Me.txtAscii.ReadOnly = True
        Me.txtAscii.Size = New System.Drawing.Size(434, 25)
        Me.txtAscii.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 17)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "ASCII:"
        '
        'gbCustom
        '
        Me.gbCustom.Controls.Add(Me.lblSecurityType)
        Me.gbCustom.Controls.Add(Me.Label2)
        Me.gbCustom.Controls.Add(Me.lblWEPCustomLength)
        Me.gbCustom.Controls.Add(Me.Label1)
        Me.gbCustom.Controls.Add(Me.btnGenerateWEPCustom)
        Me.gbCustom.Controls.Add(Me.txtPhrase)
        Me.gbCustom.Controls.Add(Me.Label6)
        Me.gbCustom.ForeColor = System.Drawing.Color.DodgerBlue
        Me.gbCustom.Location = New System.Drawing.Point(3, 3)
        Me.gbCustom.Name = "gbCustom"
        Me.gbCustom.Size = New System.Drawing.Size(559, 86)
        Me.gbCustom.TabIndex = 39
        Me.gbCustom.TabStop = False
        Me.gbCustom.Text = "Custom WEP Key Generator"
        '
        'lblSecurityType
        '
        Me.lblSecurityType.AutoSize = True
        Me.lblSecurityType.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblSecurityType.Location = New System.Drawing.Point(399, 56)
        Me.lblSecurityType.Name = "lblSecurityType"
        Me.lblSecurityType.Size = New System.Drawing.Size(36, 17)
        Me.lblSecurityType.TabIndex = 3
        Me.lblSecurityType.Text = "0-bit"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(301, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Security Type:"
        '
        'lblWEPCustomLength
        '
        Me.lblWEPCustomLength.AutoSize = True
        Me.lblWEPCustomLength.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblWEPCustomLength.Location = New System.Drawing.Point(121, 56)
        Me.lblWEPCustomLength.Name = "lblWEPCustomLength"
        Me.lblWEPCustomLength.Size = New System.Drawing.Size(15, 17)
        Me.lblWEPCustomLength.TabIndex = 4
        Me.lblWEPCustomLength.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(62, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Length:"
        '
        'btnGenerateWEPCustom
        '
        Me.btnGenerateWEPCustom.Enabled = False
        Me.btnGenerateWEPCustom.ForeColor = System.Drawing.Color.Black
        Me.btnGenerateWEPCustom.Location = New System.Drawing.Point(451, 24)
        Me.btnGenerateWEPCustom.Name = "btnGenerateWEPCustom"
        Me.btnGenerateWEPCustom.Size = New System.Drawing.Size(102, 30)
        Me.btnGenerateWEPCustom.TabIndex = 2
        Me.btnGenerateWEPCustom.Text = "Generate"
        Me.btnGenerateWEPCustom.UseVisualStyleBackColor = False
        '
        'txtPhrase
        '
        Me.txtPhrase.ForeColor = System.Drawing.Color.Black
        Me.txtPhrase.Location = New System.Drawing.Point(64, 28)
        Me.txtPhrase.MaxLength = 512
        Me.txtPhrase.Name = "txtPhrase"
        Me.txtPhrase.Size = New System.Drawing.Size(381, 25)
        Me.txtPhrase.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Phrase:"
        '
        'gbRandom
        '
        Me.gbRandom.Controls.Add(Me.btnGenerateRandomWEP)
        Me.gbRandom.Controls.Add(Me.cbSecurityType)
        Me.gbRandom.Controls.Add(Me.Label4)
        Me.gbRandom.ForeColor = System.Drawing.Color.DodgerBlue
        Me.gbRandom.Location = New System.Drawing.Point(3, 3)
        Me.gbRandom.Name = "gbRandom"
        Me.gbRandom.Size = New System.Drawing.Size(559, 86)
        Me.gbRandom.TabIndex = 38
        Me.gbRandom.TabStop = False
        Me.gbRandom.Text = "Random WEP Key Generator"
        '
        'btnGenerateRandomWEP
        '
        Me.btnGenerateRandomWEP.ForeColor = System.Drawing.Color.Black
        Me.btnGenerateRandomWEP.Location = New System.Drawing.Point(463, 32)
        Me.btnGenerateRandomWEP.Name = "btnGenerateRandomWEP"
        Me.btnGenerateRandomWEP.Size = New System.Drawing.Size(90, 30)
        Me.btnGenerateRandomWEP.TabIndex = 3
        Me.btnGenerateRandomWEP.Text = "Generate"
        Me.btnGenerateRandomWEP.UseVisualStyleBackColor = False
        '
        'cbSecurityType
        '
        Me.cbSecurityType.ForeColor = System.Drawing.Color.Black
        Me.cbSecurityType.FormattingEnabled = True
        Me.cbSecurityType.Items.AddRange(New Object() {"64-bits (5 Characters Length)", "128-bits (13 Characters Length)", "152-bits (16 Characters Length)", "256-bits (29 Characters Length)"})
        Me.cbSecurityType.Location = New System.Drawing.Point(107, 36)
        Me.cbSecurityType.Name = "cbSecurityType"
        Me.cbSecurityType.Size = New System.Drawing.Size(350, 25)
        Me.cbSecurityType.TabIndex = 1
        Me.cbSecurityType.Text = "64-bits (5 Characters Length)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(7, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Security Type:"
        '
        'btnCopyAscii
        '
        Me.btnCopyAscii.ForeColor = System.Drawing.Color.Black
        Me.btnCopyAscii.Location = New System.Drawing.Point(495, 23)
        Me.btnCopyAscii.Name = "btnCopyAscii"
        Me.btnCopyAscii.Size = New System.Drawing.Size(57, 30)
        Me.btnCopyAscii.TabIndex = 6
        Me.btnCopyAscii.Text = "Copy"
        Me.btnCopyAscii.UseVisualStyleBackColor = False
        '
        'btnCopyHex
        '
        Me.btnCopyHex.ForeColor = System.Drawing.Color.Black
        Me.btnCopyHex.Location = New System.Drawing.Point(495, 59)
        Me.btnCopyHex.Name = "btnCopyHex"
        Me.btnCopyHex.Size = New System.Drawing.Size(57, 30)
        Me.btnCopyHex.TabIndex = 7
        Me.btnCopyHex.Text = "Copy"
        Me.btnCopyHex.UseVisualStyleBackColor = False
        '
        'WEPControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.gbRandom)
        Me.Controls.Add(Me.gbCustom)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "WEPControl"
        Me.Size = New System.Drawing.Size(565, 199)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbCustom.ResumeLayout(False)
        Me.gbCustom.PerformLayout()
        Me.gbRandom.ResumeLayout(False)
        Me.gbRandom.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHex As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAscii As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents gbCustom As System.Windows.Forms.GroupBox
    Friend WithEvents lblWEPCustomLength As System.Windows.Forms.Label
    Friend WithEvents lblSecurityType As System.Windows.Forms.Label
    Friend WithEvents btnGenerateWEPCustom As System.Windows.Forms.Button
    Friend WithEvents txtPhrase As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents gbRandom As System.Windows.Forms.GroupBox
    Friend WithEvents btnGenerateRandomWEP As System.Windows.Forms.Button
    Friend WithEvents cbSecurityType As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCopyAscii As System.Windows.Forms.Button
    Friend WithEvents btnCopyHex As System.Windows.Forms.Button

End Class
