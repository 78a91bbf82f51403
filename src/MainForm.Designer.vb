<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnMethod = New System.Windows.Forms.ToolStripDropDownButton()
        Me.WEPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WPAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnType = New System.Windows.Forms.ToolStripDropDownButton()
        Me.RandomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAbout = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WepCtrl = New WEPControl()
        Me.WpaCtrl = New WPAControl()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.btnMethod, Me.ToolStripSeparator2, Me.btnType, Me.ToolStripSeparator3, Me.ToolStripSeparator4, Me.btnAbout, Me.ToolStripSeparator5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(567, 39)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnMethod
        '
        Me.btnMethod.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WEPToolStripMenuItem, Me.WPAToolStripMenuItem})
        Me.btnMethod.Image = CType(resources.GetObject("btnMethod.Image"), System.Drawing.Image)
        Me.btnMethod.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMethod.Name = "btnMethod"
        Me.btnMethod.Size = New System.Drawing.Size(95, 36)
        Me.btnMethod.Text = "Security"
        '
        'WEPToolStripMenuItem
        '
        Me.WEPToolStripMenuItem.Image = CType(resources.GetObject("WEPToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WEPToolStripMenuItem.Name = "WEPToolStripMenuItem"
        Me.WEPToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.WEPToolStripMenuItem.Text = "WEP"
        '
        'WPAToolStripMenuItem
        '
        Me.WPAToolStripMenuItem.Image = CType(resources.GetObject("WPAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WPAToolStripMenuItem.Name = "WPAToolStripMenuItem"
        Me.WPAToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.WPAToolStripMenuItem.Text = "WPA"
        '
        'btnType
        '
        Me.btnType.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RandomToolStripMenuItem, Me.CustomToolStripMenuItem})
        Me.btnType.Image = CType(resources.GetObject("btnType.Image"), System.Drawing.Image)
        Me.btnType.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnType.Name = "btnType"
        Me.btnType.Size = New System.Drawing.Size(78, 36)
        Me.btnType.Text = "Type"
        '
        'RandomToolStripMenuItem
        '
        Me.RandomToolStripMenuItem.Image = CType(resources.GetObject("RandomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RandomToolStripMenuItem.Name = "RandomToolStripMenuItem"
        Me.RandomToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.RandomToolStripMenuItem.Text = "Random"
        '
        'CustomToolStripMenuItem
        '
        Me.CustomToolStripMenuItem.Image = CType(resources.GetObject("CustomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CustomToolStripMenuItem.Name = "CustomToolStripMenuItem"
        Me.CustomToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.CustomToolStripMenuItem.Text = "Custom"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'btnAbout
        '
        Me.btnAbout.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAbout.Image = CType(resources.GetObject("btnAbout.Image"), System.Drawing.Image)
        Me.btnAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(36, 36)
        Me.btnAbout.Text = "About"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.WepCtrl)
        Me.Panel1.Controls.Add(Me.WpaCtrl)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(567, 206)
        Me.Panel1.TabIndex = 1
        '
        'WepCtrl
        '
        Me.WepCtrl.BackColor = System.Drawing.Color.White
        Me.WepCtrl.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WepCtrl.Location = New System.Drawing.Point(1, 4)
        Me.WepCtrl.Margin = New System.Windows.Forms.Padding(4)
        Me.WepCtrl.Name = "WepCtrl"
        Me.WepCtrl.Size = New System.Drawing.Size(565, 199)
        Me.WepCtrl.TabIndex = 1
        '
        'WpaCtrl
        '
        Me.WpaCtrl.BackColor = System.Drawing.Color.White
        Me.WpaCtrl.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WpaCtrl.Location = New System.Drawing.Point(1, 4)
        Me.WpaCtrl.Margin = New System.Windows.Forms.Padding(4)
        Me.WpaCtrl.Name = "WpaCtrl"
        Me.WpaCtrl.Size = New System.Drawing.Size(565, 199)
        Me.WpaCtrl.TabIndex = 0
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(567, 245)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wireless Security Key Generator"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnMethod As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents WEPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WPAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnType As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RandomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WpaCtrl As WPAControl
    Friend WithEvents WepCtrl As WEPControl

End Class
