<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GaugeSet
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.dBmMaxBox = New MilaRel.custctrl.NumBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.dBmMinBox = New MilaRel.custctrl.NumBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.dBmMaxRelBox = New MilaRel.custctrl.NumBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.dBmMinRelBox = New MilaRel.custctrl.NumBox(Me.components)
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.WattMaxBox = New MilaRel.custctrl.NumBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.WattMinBox = New MilaRel.custctrl.NumBox(Me.components)
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.VoltMaxBox = New MilaRel.custctrl.NumBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.VoltMinBox = New MilaRel.custctrl.NumBox(Me.components)
        Me.BtnSubmit_Volt = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.dBmMaxBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.dBmMinBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel1.Controls.Add(Me.dBmMaxRelBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel1.Controls.Add(Me.dBmMinRelBox)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(160, 113)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "dBm Max"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dBmMaxBox
        '
        Me.dBmMaxBox.AcceptsReturn = Nothing
        Me.dBmMaxBox.AcceptsTab = Nothing
        Me.dBmMaxBox.AutoCompleteCustomSource = Nothing
        Me.dBmMaxBox.AutoCompleteMode = Nothing
        Me.dBmMaxBox.AutoCompleteSource = Nothing
        Me.dBmMaxBox.CharacterCasing = Nothing
        Me.dBmMaxBox.EnableDecimals = False
        Me.dBmMaxBox.EnableNegative = False
        Me.dBmMaxBox.Lines = Nothing
        Me.dBmMaxBox.Location = New System.Drawing.Point(87, 6)
        Me.dBmMaxBox.Multiline = Nothing
        Me.dBmMaxBox.Name = "dBmMaxBox"
        Me.dBmMaxBox.ScrollBars = Nothing
        Me.dBmMaxBox.Size = New System.Drawing.Size(64, 20)
        Me.dBmMaxBox.TabIndex = 1
        Me.dBmMaxBox.TabStop = Nothing
        Me.dBmMaxBox.Text = "0"
        Me.dBmMaxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dBmMaxBox.UseSystemPasswordChar = Nothing
        Me.dBmMaxBox.WordWrap = Nothing
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "dBm Min"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dBmMinBox
        '
        Me.dBmMinBox.AcceptsReturn = Nothing
        Me.dBmMinBox.AcceptsTab = Nothing
        Me.dBmMinBox.AutoCompleteCustomSource = Nothing
        Me.dBmMinBox.AutoCompleteMode = Nothing
        Me.dBmMinBox.AutoCompleteSource = Nothing
        Me.dBmMinBox.CharacterCasing = Nothing
        Me.dBmMinBox.EnableDecimals = False
        Me.dBmMinBox.EnableNegative = False
        Me.dBmMinBox.Lines = Nothing
        Me.dBmMinBox.Location = New System.Drawing.Point(87, 32)
        Me.dBmMinBox.Multiline = Nothing
        Me.dBmMinBox.Name = "dBmMinBox"
        Me.dBmMinBox.ScrollBars = Nothing
        Me.dBmMinBox.Size = New System.Drawing.Size(64, 20)
        Me.dBmMinBox.TabIndex = 3
        Me.dBmMinBox.TabStop = Nothing
        Me.dBmMinBox.Text = "0"
        Me.dBmMinBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dBmMinBox.UseSystemPasswordChar = Nothing
        Me.dBmMinBox.WordWrap = Nothing
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 23)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Rel dBm Max"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dBmMaxRelBox
        '
        Me.dBmMaxRelBox.AcceptsReturn = Nothing
        Me.dBmMaxRelBox.AcceptsTab = Nothing
        Me.dBmMaxRelBox.AutoCompleteCustomSource = Nothing
        Me.dBmMaxRelBox.AutoCompleteMode = Nothing
        Me.dBmMaxRelBox.AutoCompleteSource = Nothing
        Me.dBmMaxRelBox.CharacterCasing = Nothing
        Me.dBmMaxRelBox.EnableDecimals = False
        Me.dBmMaxRelBox.EnableNegative = False
        Me.dBmMaxRelBox.Lines = Nothing
        Me.dBmMaxRelBox.Location = New System.Drawing.Point(87, 58)
        Me.dBmMaxRelBox.Multiline = Nothing
        Me.dBmMaxRelBox.Name = "dBmMaxRelBox"
        Me.dBmMaxRelBox.ScrollBars = Nothing
        Me.dBmMaxRelBox.Size = New System.Drawing.Size(64, 20)
        Me.dBmMaxRelBox.TabIndex = 5
        Me.dBmMaxRelBox.TabStop = Nothing
        Me.dBmMaxRelBox.Text = "0"
        Me.dBmMaxRelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dBmMaxRelBox.UseSystemPasswordChar = Nothing
        Me.dBmMaxRelBox.WordWrap = Nothing
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 23)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Rel dBm Min"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dBmMinRelBox
        '
        Me.dBmMinRelBox.AcceptsReturn = Nothing
        Me.dBmMinRelBox.AcceptsTab = Nothing
        Me.dBmMinRelBox.AutoCompleteCustomSource = Nothing
        Me.dBmMinRelBox.AutoCompleteMode = Nothing
        Me.dBmMinRelBox.AutoCompleteSource = Nothing
        Me.dBmMinRelBox.CharacterCasing = Nothing
        Me.dBmMinRelBox.EnableDecimals = False
        Me.dBmMinRelBox.EnableNegative = False
        Me.dBmMinRelBox.Lines = Nothing
        Me.dBmMinRelBox.Location = New System.Drawing.Point(87, 84)
        Me.dBmMinRelBox.Multiline = Nothing
        Me.dBmMinRelBox.Name = "dBmMinRelBox"
        Me.dBmMinRelBox.ScrollBars = Nothing
        Me.dBmMinRelBox.Size = New System.Drawing.Size(64, 20)
        Me.dBmMinRelBox.TabIndex = 7
        Me.dBmMinRelBox.TabStop = Nothing
        Me.dBmMinRelBox.Text = "0"
        Me.dBmMinRelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dBmMinRelBox.UseSystemPasswordChar = Nothing
        Me.dBmMinRelBox.WordWrap = Nothing
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel2.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel2.Controls.Add(Me.WattMaxBox)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel2.Controls.Add(Me.WattMinBox)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(160, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Padding = New System.Windows.Forms.Padding(3)
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(160, 113)
        Me.FlowLayoutPanel2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Watt Max"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WattMaxBox
        '
        Me.WattMaxBox.AcceptsReturn = Nothing
        Me.WattMaxBox.AcceptsTab = Nothing
        Me.WattMaxBox.AutoCompleteCustomSource = Nothing
        Me.WattMaxBox.AutoCompleteMode = Nothing
        Me.WattMaxBox.AutoCompleteSource = Nothing
        Me.WattMaxBox.CharacterCasing = Nothing
        Me.WattMaxBox.EnableDecimals = False
        Me.WattMaxBox.EnableNegative = False
        Me.WattMaxBox.Lines = Nothing
        Me.WattMaxBox.Location = New System.Drawing.Point(87, 6)
        Me.WattMaxBox.Multiline = Nothing
        Me.WattMaxBox.Name = "WattMaxBox"
        Me.WattMaxBox.ScrollBars = Nothing
        Me.WattMaxBox.Size = New System.Drawing.Size(64, 20)
        Me.WattMaxBox.TabIndex = 5
        Me.WattMaxBox.TabStop = Nothing
        Me.WattMaxBox.Text = "0"
        Me.WattMaxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WattMaxBox.UseSystemPasswordChar = Nothing
        Me.WattMaxBox.WordWrap = Nothing
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Watt Min"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WattMinBox
        '
        Me.WattMinBox.AcceptsReturn = Nothing
        Me.WattMinBox.AcceptsTab = Nothing
        Me.WattMinBox.AutoCompleteCustomSource = Nothing
        Me.WattMinBox.AutoCompleteMode = Nothing
        Me.WattMinBox.AutoCompleteSource = Nothing
        Me.WattMinBox.CharacterCasing = Nothing
        Me.WattMinBox.EnableDecimals = False
        Me.WattMinBox.EnableNegative = False
        Me.WattMinBox.Lines = Nothing
        Me.WattMinBox.Location = New System.Drawing.Point(87, 32)
        Me.WattMinBox.Multiline = Nothing
        Me.WattMinBox.Name = "WattMinBox"
        Me.WattMinBox.ScrollBars = Nothing
        Me.WattMinBox.Size = New System.Drawing.Size(64, 20)
        Me.WattMinBox.TabIndex = 7
        Me.WattMinBox.TabStop = Nothing
        Me.WattMinBox.Text = "0"
        Me.WattMinBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WattMinBox.UseSystemPasswordChar = Nothing
        Me.WattMinBox.WordWrap = Nothing
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel3.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel3.Controls.Add(Me.VoltMaxBox)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label6)
        Me.FlowLayoutPanel3.Controls.Add(Me.VoltMinBox)
        Me.FlowLayoutPanel3.Controls.Add(Me.BtnSubmit_Volt)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(320, 0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Padding = New System.Windows.Forms.Padding(3)
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(160, 113)
        Me.FlowLayoutPanel3.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Volt Max"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VoltMaxBox
        '
        Me.VoltMaxBox.AcceptsReturn = Nothing
        Me.VoltMaxBox.AcceptsTab = Nothing
        Me.VoltMaxBox.AutoCompleteCustomSource = Nothing
        Me.VoltMaxBox.AutoCompleteMode = Nothing
        Me.VoltMaxBox.AutoCompleteSource = Nothing
        Me.VoltMaxBox.CharacterCasing = Nothing
        Me.VoltMaxBox.EnableDecimals = False
        Me.VoltMaxBox.EnableNegative = False
        Me.VoltMaxBox.Lines = Nothing
        Me.VoltMaxBox.Location = New System.Drawing.Point(87, 6)
        Me.VoltMaxBox.Multiline = Nothing
        Me.VoltMaxBox.Name = "VoltMaxBox"
        Me.VoltMaxBox.ScrollBars = Nothing
        Me.VoltMaxBox.Size = New System.Drawing.Size(64, 20)
        Me.VoltMaxBox.TabIndex = 5
        Me.VoltMaxBox.TabStop = Nothing
        Me.VoltMaxBox.Text = "0"
        Me.VoltMaxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VoltMaxBox.UseSystemPasswordChar = Nothing
        Me.VoltMaxBox.WordWrap = Nothing
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Volt Min"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VoltMinBox
        '
        Me.VoltMinBox.AcceptsReturn = Nothing
        Me.VoltMinBox.AcceptsTab = Nothing
        Me.VoltMinBox.AutoCompleteCustomSource = Nothing
        Me.VoltMinBox.AutoCompleteMode = Nothing
        Me.VoltMinBox.AutoCompleteSource = Nothing
        Me.VoltMinBox.CharacterCasing = Nothing
        Me.VoltMinBox.EnableDecimals = False
        Me.VoltMinBox.EnableNegative = False
        Me.VoltMinBox.Lines = Nothing
        Me.VoltMinBox.Location = New System.Drawing.Point(87, 32)
        Me.VoltMinBox.Multiline = Nothing
        Me.VoltMinBox.Name = "VoltMinBox"
        Me.VoltMinBox.ScrollBars = Nothing
        Me.VoltMinBox.Size = New System.Drawing.Size(64, 20)
        Me.VoltMinBox.TabIndex = 7
        Me.VoltMinBox.TabStop = Nothing
        Me.VoltMinBox.Text = "0"
        Me.VoltMinBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VoltMinBox.UseSystemPasswordChar = Nothing
        Me.VoltMinBox.WordWrap = Nothing
        '
        'BtnSubmit_Volt
        '
        Me.BtnSubmit_Volt.Location = New System.Drawing.Point(6, 58)
        Me.BtnSubmit_Volt.Name = "BtnSubmit_Volt"
        Me.BtnSubmit_Volt.Size = New System.Drawing.Size(145, 46)
        Me.BtnSubmit_Volt.TabIndex = 8
        Me.BtnSubmit_Volt.Text = "Submit Gauge Values"
        Me.BtnSubmit_Volt.UseVisualStyleBackColor = True
        '
        'GaugeSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 113)
        Me.Controls.Add(Me.FlowLayoutPanel3)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GaugeSet"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "External Gauge Seting"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dBmMinBox As MilaRel.custctrl.NumBox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WattMaxBox As MilaRel.custctrl.NumBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WattMinBox As MilaRel.custctrl.NumBox
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents VoltMaxBox As MilaRel.custctrl.NumBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VoltMinBox As MilaRel.custctrl.NumBox
    Friend WithEvents BtnSubmit_Volt As System.Windows.Forms.Button
    Friend WithEvents dBmMaxBox As MilaRel.custctrl.NumBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dBmMaxRelBox As MilaRel.custctrl.NumBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dBmMinRelBox As MilaRel.custctrl.NumBox
End Class
