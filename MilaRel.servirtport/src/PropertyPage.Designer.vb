<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PropertyPage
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
        Me.components = New System.ComponentModel.Container
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BtnStopStart = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.AdvancedCheckBox = New System.Windows.Forms.CheckBox
        Me.BtnComInfo = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UpdateTimer
        '
        Me.UpdateTimer.Interval = 3000
        '
        'BtnStopStart
        '
        Me.BtnStopStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnStopStart.Location = New System.Drawing.Point(12, 11)
        Me.BtnStopStart.Name = "BtnStopStart"
        Me.BtnStopStart.Size = New System.Drawing.Size(97, 23)
        Me.BtnStopStart.TabIndex = 1
        Me.BtnStopStart.Text = "Stop/Start Com"
        Me.BtnStopStart.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BtnComInfo)
        Me.Panel1.Controls.Add(Me.AdvancedCheckBox)
        Me.Panel1.Controls.Add(Me.BtnStopStart)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 466)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(411, 46)
        Me.Panel1.TabIndex = 2
        '
        'AdvancedCheckBox
        '
        Me.AdvancedCheckBox.AutoSize = True
        Me.AdvancedCheckBox.Location = New System.Drawing.Point(130, 16)
        Me.AdvancedCheckBox.Name = "AdvancedCheckBox"
        Me.AdvancedCheckBox.Size = New System.Drawing.Size(75, 17)
        Me.AdvancedCheckBox.TabIndex = 2
        Me.AdvancedCheckBox.Text = "Advanced"
        Me.AdvancedCheckBox.UseVisualStyleBackColor = True
        '
        'BtnComInfo
        '
        Me.BtnComInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnComInfo.Location = New System.Drawing.Point(211, 11)
        Me.BtnComInfo.Name = "BtnComInfo"
        Me.BtnComInfo.Size = New System.Drawing.Size(97, 23)
        Me.BtnComInfo.TabIndex = 3
        Me.BtnComInfo.Text = "ComPortInfo"
        Me.BtnComInfo.UseVisualStyleBackColor = True
        '
        'PropertyPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 512)
        Me.Controls.Add(Me.Panel1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 500)
        Me.Name = "PropertyPage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Serial ComPort Property Page"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents BtnStopStart As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AdvancedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BtnComInfo As System.Windows.Forms.Button
End Class
