<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoteForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RemoteForm))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radioStop = New System.Windows.Forms.RadioButton()
        Me.cbTopMost = New System.Windows.Forms.CheckBox()
        Me.RadioStatus = New System.Windows.Forms.RadioButton()
        Me.RadioDreapta = New System.Windows.Forms.RadioButton()
        Me.RadioStanga = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumPixelPerMove = New System.Windows.Forms.NumericUpDown()
        Me.OpenFileDial = New System.Windows.Forms.OpenFileDialog()
        Me.NotifyIcons = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumPixelPerMove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrayContext.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radioStop)
        Me.GroupBox2.Controls.Add(Me.cbTopMost)
        Me.GroupBox2.Controls.Add(Me.RadioStatus)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 103)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(246, 51)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Animatie"
        '
        'radioStop
        '
        Me.radioStop.AutoSize = True
        Me.radioStop.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.radioStop.Location = New System.Drawing.Point(186, 19)
        Me.radioStop.Name = "radioStop"
        Me.radioStop.Size = New System.Drawing.Size(54, 21)
        Me.radioStop.TabIndex = 6
        Me.radioStop.Text = "Stop"
        Me.radioStop.UseVisualStyleBackColor = True
        '
        'cbTopMost
        '
        Me.cbTopMost.AutoSize = True
        Me.cbTopMost.Checked = True
        Me.cbTopMost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTopMost.Location = New System.Drawing.Point(91, 19)
        Me.cbTopMost.Name = "cbTopMost"
        Me.cbTopMost.Size = New System.Drawing.Size(66, 21)
        Me.cbTopMost.TabIndex = 5
        Me.cbTopMost.Text = "Above"
        Me.cbTopMost.UseVisualStyleBackColor = True
        '
        'RadioStatus
        '
        Me.RadioStatus.AutoSize = True
        Me.RadioStatus.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioStatus.Location = New System.Drawing.Point(6, 19)
        Me.RadioStatus.Name = "RadioStatus"
        Me.RadioStatus.Size = New System.Drawing.Size(55, 21)
        Me.RadioStatus.TabIndex = 2
        Me.RadioStatus.Text = "Start"
        Me.RadioStatus.UseVisualStyleBackColor = True
        '
        'RadioDreapta
        '
        Me.RadioDreapta.AutoSize = True
        Me.RadioDreapta.Checked = True
        Me.RadioDreapta.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioDreapta.Location = New System.Drawing.Point(107, 24)
        Me.RadioDreapta.Name = "RadioDreapta"
        Me.RadioDreapta.Size = New System.Drawing.Size(89, 21)
        Me.RadioDreapta.TabIndex = 4
        Me.RadioDreapta.TabStop = True
        Me.RadioDreapta.Text = "Forward >"
        Me.RadioDreapta.UseVisualStyleBackColor = True
        '
        'RadioStanga
        '
        Me.RadioStanga.AutoSize = True
        Me.RadioStanga.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioStanga.Location = New System.Drawing.Point(6, 24)
        Me.RadioStanga.Name = "RadioStanga"
        Me.RadioStanga.Size = New System.Drawing.Size(67, 21)
        Me.RadioStanga.TabIndex = 3
        Me.RadioStanga.Text = "< Back"
        Me.RadioStanga.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioDreapta)
        Me.GroupBox1.Controls.Add(Me.RadioStanga)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 56)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Direction"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 17)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Animation Speed:"
        '
        'NumPixelPerMove
        '
        Me.NumPixelPerMove.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumPixelPerMove.Location = New System.Drawing.Point(136, 12)
        Me.NumPixelPerMove.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumPixelPerMove.Name = "NumPixelPerMove"
        Me.NumPixelPerMove.Size = New System.Drawing.Size(76, 25)
        Me.NumPixelPerMove.TabIndex = 12
        Me.NumPixelPerMove.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumPixelPerMove.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OpenFileDial
        '
        Me.OpenFileDial.DefaultExt = "ico"
        Me.OpenFileDial.Filter = "Icon File (*.ico)|*.ico"
        Me.OpenFileDial.Title = "Icon Browser"
        '
        'NotifyIcons
        '
        Me.NotifyIcons.ContextMenuStrip = Me.TrayContext
        Me.NotifyIcons.Icon = CType(resources.GetObject("NotifyIcons.Icon"), System.Drawing.Icon)
        Me.NotifyIcons.Text = "Audi A4 - Remote"
        Me.NotifyIcons.Visible = True
        '
        'TrayContext
        '
        Me.TrayContext.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TrayContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.StartToolStripMenuItem, Me.StopToolStripMenuItem, Me.ToolStripSeparator2, Me.BackToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.TrayContext.Name = "TrayContext"
        Me.TrayContext.Size = New System.Drawing.Size(161, 224)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = Global.Audi_A4_Animation.My.Resources.Resources.AudiOpen
        Me.OpenToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(160, 30)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.Image = Global.Audi_A4_Animation.My.Resources.Resources.AudiStart
        Me.StartToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(160, 30)
        Me.StartToolStripMenuItem.Text = "Start"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Image = Global.Audi_A4_Animation.My.Resources.Resources.AudiStop
        Me.StopToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(160, 30)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(157, 6)
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.Image = Global.Audi_A4_Animation.My.Resources.Resources.AudiBack
        Me.BackToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(160, 30)
        Me.BackToolStripMenuItem.Text = "Back"
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.Image = Global.Audi_A4_Animation.My.Resources.Resources.AudiForward
        Me.ForwardToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(160, 30)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(157, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = Global.Audi_A4_Animation.My.Resources.Resources.AudiExit
        Me.ExitToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(160, 30)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'btnDown
        '
        Me.btnDown.BackgroundImage = Global.Audi_A4_Animation.My.Resources.Resources.AudiDown
        Me.btnDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDown.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDown.Location = New System.Drawing.Point(218, 58)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(40, 40)
        Me.btnDown.TabIndex = 16
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.BackgroundImage = Global.Audi_A4_Animation.My.Resources.Resources.AudiUp
        Me.btnUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUp.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnUp.Location = New System.Drawing.Point(218, 12)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(40, 40)
        Me.btnUp.TabIndex = 15
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'RemoteForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(272, 161)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumPixelPerMove)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RemoteForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Audi A4 - Remote...by TalleRix"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumPixelPerMove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrayContext.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioStatus As System.Windows.Forms.RadioButton
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents RadioDreapta As System.Windows.Forms.RadioButton
    Friend WithEvents RadioStanga As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumPixelPerMove As System.Windows.Forms.NumericUpDown
    Friend WithEvents OpenFileDial As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cbTopMost As System.Windows.Forms.CheckBox
    Friend WithEvents radioStop As System.Windows.Forms.RadioButton
    Friend WithEvents NotifyIcons As System.Windows.Forms.NotifyIcon
    Friend WithEvents TrayContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
