<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ffc_1 = New System.Windows.Forms.GroupBox
        Me.force1 = New System.Windows.Forms.TextBox
        Me.force3 = New System.Windows.Forms.NumericUpDown
        Me.force2 = New System.Windows.Forms.NumericUpDown
        Me.force4 = New System.Windows.Forms.TextBox
        Me.ff4 = New System.Windows.Forms.Label
        Me.ff3 = New System.Windows.Forms.Label
        Me.ff2 = New System.Windows.Forms.Label
        Me.ff1 = New System.Windows.Forms.Label
        Me.ffc_2 = New System.Windows.Forms.GroupBox
        Me.force5 = New System.Windows.Forms.TextBox
        Me.force6 = New System.Windows.Forms.NumericUpDown
        Me.ff6 = New System.Windows.Forms.Label
        Me.ff5 = New System.Windows.Forms.Label
        Me.ffc_3 = New System.Windows.Forms.GroupBox
        Me.force9 = New System.Windows.Forms.TextBox
        Me.force7 = New System.Windows.Forms.TextBox
        Me.force10 = New System.Windows.Forms.NumericUpDown
        Me.force8 = New System.Windows.Forms.NumericUpDown
        Me.ff10 = New System.Windows.Forms.Label
        Me.ff9 = New System.Windows.Forms.Label
        Me.ff8 = New System.Windows.Forms.Label
        Me.ff7 = New System.Windows.Forms.Label
        Me.ffc_4 = New System.Windows.Forms.GroupBox
        Me.force11 = New System.Windows.Forms.TextBox
        Me.force12 = New System.Windows.Forms.NumericUpDown
        Me.force15 = New System.Windows.Forms.TextBox
        Me.ff15 = New System.Windows.Forms.Label
        Me.force14 = New System.Windows.Forms.TextBox
        Me.ff14 = New System.Windows.Forms.Label
        Me.force13 = New System.Windows.Forms.TextBox
        Me.ff13 = New System.Windows.Forms.Label
        Me.ff12 = New System.Windows.Forms.Label
        Me.ff11 = New System.Windows.Forms.Label
        Me.cmd_done = New System.Windows.Forms.Button
        Me.cmdrumble = New System.Windows.Forms.Button
        Me.ffc_1.SuspendLayout()
        CType(Me.force3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.force2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ffc_2.SuspendLayout()
        CType(Me.force6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ffc_3.SuspendLayout()
        CType(Me.force10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.force8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ffc_4.SuspendLayout()
        CType(Me.force12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ffc_1
        '
        Me.ffc_1.Controls.Add(Me.force1)
        Me.ffc_1.Controls.Add(Me.force3)
        Me.ffc_1.Controls.Add(Me.force2)
        Me.ffc_1.Controls.Add(Me.force4)
        Me.ffc_1.Controls.Add(Me.ff4)
        Me.ffc_1.Controls.Add(Me.ff3)
        Me.ffc_1.Controls.Add(Me.ff2)
        Me.ffc_1.Controls.Add(Me.ff1)
        Me.ffc_1.Location = New System.Drawing.Point(12, 12)
        Me.ffc_1.Name = "ffc_1"
        Me.ffc_1.Size = New System.Drawing.Size(250, 125)
        Me.ffc_1.TabIndex = 1
        Me.ffc_1.TabStop = False
        Me.ffc_1.Text = "Spring centering effect"
        '
        'force1
        '
        Me.force1.Location = New System.Drawing.Point(157, 20)
        Me.force1.Name = "force1"
        Me.force1.Size = New System.Drawing.Size(75, 20)
        Me.force1.TabIndex = 30
        Me.force1.Text = "1.0"
        '
        'force3
        '
        Me.force3.Location = New System.Drawing.Point(157, 73)
        Me.force3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.force3.Name = "force3"
        Me.force3.Size = New System.Drawing.Size(75, 20)
        Me.force3.TabIndex = 32
        Me.force3.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'force2
        '
        Me.force2.Location = New System.Drawing.Point(157, 46)
        Me.force2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.force2.Name = "force2"
        Me.force2.Size = New System.Drawing.Size(75, 20)
        Me.force2.TabIndex = 31
        Me.force2.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'force4
        '
        Me.force4.Location = New System.Drawing.Point(157, 97)
        Me.force4.Name = "force4"
        Me.force4.Size = New System.Drawing.Size(75, 20)
        Me.force4.TabIndex = 33
        Me.force4.Text = "1000"
        '
        'ff4
        '
        Me.ff4.AutoSize = True
        Me.ff4.Location = New System.Drawing.Point(5, 100)
        Me.ff4.Name = "ff4"
        Me.ff4.Size = New System.Drawing.Size(57, 13)
        Me.ff4.TabIndex = 6
        Me.ff4.Text = "Deadband"
        '
        'ff3
        '
        Me.ff3.AutoSize = True
        Me.ff3.Location = New System.Drawing.Point(6, 75)
        Me.ff3.Name = "ff3"
        Me.ff3.Size = New System.Drawing.Size(103, 13)
        Me.ff3.TabIndex = 4
        Me.ff3.Text = "Saturation (0-10000)"
        '
        'ff2
        '
        Me.ff2.AutoSize = True
        Me.ff2.Location = New System.Drawing.Point(6, 48)
        Me.ff2.Name = "ff2"
        Me.ff2.Size = New System.Drawing.Size(105, 13)
        Me.ff2.TabIndex = 2
        Me.ff2.Text = "Coefficient (0-10000)"
        '
        'ff1
        '
        Me.ff1.AutoSize = True
        Me.ff1.Location = New System.Drawing.Point(6, 22)
        Me.ff1.Name = "ff1"
        Me.ff1.Size = New System.Drawing.Size(102, 13)
        Me.ff1.TabIndex = 0
        Me.ff1.Text = "Global gain (0.0-5.0)"
        '
        'ffc_2
        '
        Me.ffc_2.Controls.Add(Me.force5)
        Me.ffc_2.Controls.Add(Me.force6)
        Me.ffc_2.Controls.Add(Me.ff6)
        Me.ffc_2.Controls.Add(Me.ff5)
        Me.ffc_2.Location = New System.Drawing.Point(12, 143)
        Me.ffc_2.Name = "ffc_2"
        Me.ffc_2.Size = New System.Drawing.Size(250, 75)
        Me.ffc_2.TabIndex = 2
        Me.ffc_2.TabStop = False
        Me.ffc_2.Text = "Friction, wheel turn hardness"
        '
        'force5
        '
        Me.force5.Location = New System.Drawing.Point(157, 19)
        Me.force5.Name = "force5"
        Me.force5.Size = New System.Drawing.Size(75, 20)
        Me.force5.TabIndex = 34
        Me.force5.Text = "1.0"
        '
        'force6
        '
        Me.force6.Location = New System.Drawing.Point(157, 45)
        Me.force6.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.force6.Name = "force6"
        Me.force6.Size = New System.Drawing.Size(75, 20)
        Me.force6.TabIndex = 35
        Me.force6.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'ff6
        '
        Me.ff6.AutoSize = True
        Me.ff6.Location = New System.Drawing.Point(6, 48)
        Me.ff6.Name = "ff6"
        Me.ff6.Size = New System.Drawing.Size(105, 13)
        Me.ff6.TabIndex = 4
        Me.ff6.Text = "Coefficient (0-10000)"
        '
        'ff5
        '
        Me.ff5.AutoSize = True
        Me.ff5.Location = New System.Drawing.Point(6, 22)
        Me.ff5.Name = "ff5"
        Me.ff5.Size = New System.Drawing.Size(102, 13)
        Me.ff5.TabIndex = 0
        Me.ff5.Text = "Global gain (0.0-5.0)"
        '
        'ffc_3
        '
        Me.ffc_3.Controls.Add(Me.force9)
        Me.ffc_3.Controls.Add(Me.force7)
        Me.ffc_3.Controls.Add(Me.force10)
        Me.ffc_3.Controls.Add(Me.force8)
        Me.ffc_3.Controls.Add(Me.ff10)
        Me.ffc_3.Controls.Add(Me.ff9)
        Me.ffc_3.Controls.Add(Me.ff8)
        Me.ffc_3.Controls.Add(Me.ff7)
        Me.ffc_3.Location = New System.Drawing.Point(268, 12)
        Me.ffc_3.Name = "ffc_3"
        Me.ffc_3.Size = New System.Drawing.Size(250, 125)
        Me.ffc_3.TabIndex = 3
        Me.ffc_3.TabStop = False
        Me.ffc_3.Text = "Constant force in a direction"
        '
        'force9
        '
        Me.force9.Location = New System.Drawing.Point(157, 71)
        Me.force9.Name = "force9"
        Me.force9.Size = New System.Drawing.Size(75, 20)
        Me.force9.TabIndex = 38
        Me.force9.Text = "1.0"
        '
        'force7
        '
        Me.force7.Location = New System.Drawing.Point(157, 20)
        Me.force7.Name = "force7"
        Me.force7.Size = New System.Drawing.Size(75, 20)
        Me.force7.TabIndex = 36
        Me.force7.Text = "1.0"
        '
        'force10
        '
        Me.force10.Location = New System.Drawing.Point(157, 97)
        Me.force10.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.force10.Name = "force10"
        Me.force10.Size = New System.Drawing.Size(75, 20)
        Me.force10.TabIndex = 39
        Me.force10.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'force8
        '
        Me.force8.Location = New System.Drawing.Point(157, 46)
        Me.force8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.force8.Name = "force8"
        Me.force8.Size = New System.Drawing.Size(75, 20)
        Me.force8.TabIndex = 37
        Me.force8.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'ff10
        '
        Me.ff10.AutoSize = True
        Me.ff10.Location = New System.Drawing.Point(6, 100)
        Me.ff10.Name = "ff10"
        Me.ff10.Size = New System.Drawing.Size(132, 13)
        Me.ff10.TabIndex = 9
        Me.ff10.Text = "Right magnitude (0-10000)"
        '
        'ff9
        '
        Me.ff9.AutoSize = True
        Me.ff9.Location = New System.Drawing.Point(6, 75)
        Me.ff9.Name = "ff9"
        Me.ff9.Size = New System.Drawing.Size(97, 13)
        Me.ff9.TabIndex = 8
        Me.ff9.Text = "Right gain (0.0-5.0)"
        '
        'ff8
        '
        Me.ff8.AutoSize = True
        Me.ff8.Location = New System.Drawing.Point(6, 48)
        Me.ff8.Name = "ff8"
        Me.ff8.Size = New System.Drawing.Size(125, 13)
        Me.ff8.TabIndex = 2
        Me.ff8.Text = "Left magnitude (0-10000)"
        '
        'ff7
        '
        Me.ff7.AutoSize = True
        Me.ff7.Location = New System.Drawing.Point(6, 22)
        Me.ff7.Name = "ff7"
        Me.ff7.Size = New System.Drawing.Size(90, 13)
        Me.ff7.TabIndex = 0
        Me.ff7.Text = "Left gain (0.0-5.0)"
        '
        'ffc_4
        '
        Me.ffc_4.Controls.Add(Me.force11)
        Me.ffc_4.Controls.Add(Me.force12)
        Me.ffc_4.Controls.Add(Me.force15)
        Me.ffc_4.Controls.Add(Me.ff15)
        Me.ffc_4.Controls.Add(Me.force14)
        Me.ffc_4.Controls.Add(Me.ff14)
        Me.ffc_4.Controls.Add(Me.force13)
        Me.ffc_4.Controls.Add(Me.ff13)
        Me.ffc_4.Controls.Add(Me.ff12)
        Me.ffc_4.Controls.Add(Me.ff11)
        Me.ffc_4.Location = New System.Drawing.Point(268, 143)
        Me.ffc_4.Name = "ffc_4"
        Me.ffc_4.Size = New System.Drawing.Size(250, 154)
        Me.ffc_4.TabIndex = 4
        Me.ffc_4.TabStop = False
        Me.ffc_4.Text = "Sine force, wave the wheel, rumble"
        '
        'force11
        '
        Me.force11.Location = New System.Drawing.Point(157, 19)
        Me.force11.Name = "force11"
        Me.force11.Size = New System.Drawing.Size(75, 20)
        Me.force11.TabIndex = 40
        Me.force11.Text = "1.0"
        '
        'force12
        '
        Me.force12.Location = New System.Drawing.Point(157, 46)
        Me.force12.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.force12.Name = "force12"
        Me.force12.Size = New System.Drawing.Size(75, 20)
        Me.force12.TabIndex = 41
        Me.force12.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'force15
        '
        Me.force15.Location = New System.Drawing.Point(157, 123)
        Me.force15.Name = "force15"
        Me.force15.Size = New System.Drawing.Size(75, 20)
        Me.force15.TabIndex = 44
        Me.force15.Text = "56000"
        '
        'ff15
        '
        Me.ff15.AutoSize = True
        Me.ff15.Location = New System.Drawing.Point(6, 126)
        Me.ff15.Name = "ff15"
        Me.ff15.Size = New System.Drawing.Size(37, 13)
        Me.ff15.TabIndex = 8
        Me.ff15.Text = "Period"
        '
        'force14
        '
        Me.force14.Location = New System.Drawing.Point(157, 97)
        Me.force14.Name = "force14"
        Me.force14.Size = New System.Drawing.Size(75, 20)
        Me.force14.TabIndex = 43
        Me.force14.Text = "0"
        '
        'ff14
        '
        Me.ff14.AutoSize = True
        Me.ff14.Location = New System.Drawing.Point(5, 100)
        Me.ff14.Name = "ff14"
        Me.ff14.Size = New System.Drawing.Size(37, 13)
        Me.ff14.TabIndex = 6
        Me.ff14.Text = "Phase"
        '
        'force13
        '
        Me.force13.Location = New System.Drawing.Point(157, 72)
        Me.force13.Name = "force13"
        Me.force13.Size = New System.Drawing.Size(75, 20)
        Me.force13.TabIndex = 42
        Me.force13.Text = "-200"
        '
        'ff13
        '
        Me.ff13.AutoSize = True
        Me.ff13.Location = New System.Drawing.Point(6, 75)
        Me.ff13.Name = "ff13"
        Me.ff13.Size = New System.Drawing.Size(35, 13)
        Me.ff13.TabIndex = 4
        Me.ff13.Text = "Offset"
        '
        'ff12
        '
        Me.ff12.AutoSize = True
        Me.ff12.Location = New System.Drawing.Point(6, 48)
        Me.ff12.Name = "ff12"
        Me.ff12.Size = New System.Drawing.Size(105, 13)
        Me.ff12.TabIndex = 2
        Me.ff12.Text = "Magnitude (0-10000)"
        '
        'ff11
        '
        Me.ff11.AutoSize = True
        Me.ff11.Location = New System.Drawing.Point(6, 22)
        Me.ff11.Name = "ff11"
        Me.ff11.Size = New System.Drawing.Size(102, 13)
        Me.ff11.TabIndex = 0
        Me.ff11.Text = "Global gain (0.0-5.0)"
        '
        'cmd_done
        '
        Me.cmd_done.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd_done.Location = New System.Drawing.Point(106, 235)
        Me.cmd_done.Name = "cmd_done"
        Me.cmd_done.Size = New System.Drawing.Size(156, 62)
        Me.cmd_done.TabIndex = 45
        Me.cmd_done.Text = "Done"
        Me.cmd_done.UseVisualStyleBackColor = True
        '
        'cmdrumble
        '
        Me.cmdrumble.Image = My.Resources.Resources.rumble1
        Me.cmdrumble.Location = New System.Drawing.Point(12, 235)
        Me.cmdrumble.Name = "cmdrumble"
        Me.cmdrumble.Size = New System.Drawing.Size(88, 62)
        Me.cmdrumble.TabIndex = 46
        Me.cmdrumble.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdrumble.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.cmd_done
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmd_done
        Me.ClientSize = New System.Drawing.Size(534, 315)
        Me.Controls.Add(Me.cmdrumble)
        Me.Controls.Add(Me.cmd_done)
        Me.Controls.Add(Me.ffc_4)
        Me.Controls.Add(Me.ffc_3)
        Me.Controls.Add(Me.ffc_2)
        Me.Controls.Add(Me.ffc_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Force Feedback"
        Me.TopMost = True
        Me.ffc_1.ResumeLayout(False)
        Me.ffc_1.PerformLayout()
        CType(Me.force3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.force2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ffc_2.ResumeLayout(False)
        Me.ffc_2.PerformLayout()
        CType(Me.force6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ffc_3.ResumeLayout(False)
        Me.ffc_3.PerformLayout()
        CType(Me.force10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.force8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ffc_4.ResumeLayout(False)
        Me.ffc_4.PerformLayout()
        CType(Me.force12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ffc_1 As System.Windows.Forms.GroupBox
    Friend WithEvents ff1 As System.Windows.Forms.Label
    Friend WithEvents force4 As System.Windows.Forms.TextBox
    Friend WithEvents ff4 As System.Windows.Forms.Label
    Friend WithEvents ff3 As System.Windows.Forms.Label
    Friend WithEvents ff2 As System.Windows.Forms.Label
    Friend WithEvents ffc_2 As System.Windows.Forms.GroupBox
    Friend WithEvents ff5 As System.Windows.Forms.Label
    Friend WithEvents ff6 As System.Windows.Forms.Label
    Friend WithEvents ffc_3 As System.Windows.Forms.GroupBox
    Friend WithEvents ff10 As System.Windows.Forms.Label
    Friend WithEvents ff9 As System.Windows.Forms.Label
    Friend WithEvents ff8 As System.Windows.Forms.Label
    Friend WithEvents ff7 As System.Windows.Forms.Label
    Friend WithEvents ffc_4 As System.Windows.Forms.GroupBox
    Friend WithEvents force15 As System.Windows.Forms.TextBox
    Friend WithEvents ff15 As System.Windows.Forms.Label
    Friend WithEvents force14 As System.Windows.Forms.TextBox
    Friend WithEvents ff14 As System.Windows.Forms.Label
    Friend WithEvents force13 As System.Windows.Forms.TextBox
    Friend WithEvents ff13 As System.Windows.Forms.Label
    Friend WithEvents ff12 As System.Windows.Forms.Label
    Friend WithEvents ff11 As System.Windows.Forms.Label
    Friend WithEvents cmd_done As System.Windows.Forms.Button
    Friend WithEvents force2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents force3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents force6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents force10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents force8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents force12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents force1 As System.Windows.Forms.TextBox
    Friend WithEvents force5 As System.Windows.Forms.TextBox
    Friend WithEvents force9 As System.Windows.Forms.TextBox
    Friend WithEvents force7 As System.Windows.Forms.TextBox
    Friend WithEvents force11 As System.Windows.Forms.TextBox
    Friend WithEvents cmdrumble As System.Windows.Forms.Button
End Class
