<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MaxwellFrm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.NumBox4 = New MilaRel.custctrl.NumBox(Me.components)
        Me.NumBox3 = New MilaRel.custctrl.NumBox(Me.components)
        Me.NumBox2 = New MilaRel.custctrl.NumBox(Me.components)
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumBox1 = New MilaRel.custctrl.NumBox(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.NumBox7 = New MilaRel.custctrl.NumBox(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.NumBox6 = New MilaRel.custctrl.NumBox(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.NumBox5 = New MilaRel.custctrl.NumBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(524, 341)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.NumBox4)
        Me.TabPage1.Controls.Add(Me.NumBox3)
        Me.TabPage1.Controls.Add(Me.NumBox2)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.NumBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(516, 315)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Speed of Electromagnetic Waves"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 283)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(417, 13)
        Me.LinkLabel1.TabIndex = 39
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.docstoc.com/docs/33352240/CHAPTER-1%E2%80%94DOING-PHYSICS"
        '
        'NumBox4
        '
        Me.NumBox4.AcceptsReturn = Nothing
        Me.NumBox4.AcceptsTab = Nothing
        Me.NumBox4.AutoCompleteCustomSource = Nothing
        Me.NumBox4.AutoCompleteMode = Nothing
        Me.NumBox4.AutoCompleteSource = Nothing
        Me.NumBox4.CharacterCasing = Nothing
        Me.NumBox4.EnableDecimals = False
        Me.NumBox4.EnableNegative = False
        Me.NumBox4.Lines = Nothing
        Me.NumBox4.Location = New System.Drawing.Point(150, 196)
        Me.NumBox4.Multiline = Nothing
        Me.NumBox4.Name = "NumBox4"
        Me.NumBox4.ScrollBars = Nothing
        Me.NumBox4.Size = New System.Drawing.Size(125, 20)
        Me.NumBox4.TabIndex = 38
        Me.NumBox4.TabStop = Nothing
        Me.NumBox4.Text = "0"
        Me.NumBox4.UseSystemPasswordChar = Nothing
        Me.NumBox4.WordWrap = Nothing
        '
        'NumBox3
        '
        Me.NumBox3.AcceptsReturn = Nothing
        Me.NumBox3.AcceptsTab = Nothing
        Me.NumBox3.AutoCompleteCustomSource = Nothing
        Me.NumBox3.AutoCompleteMode = Nothing
        Me.NumBox3.AutoCompleteSource = Nothing
        Me.NumBox3.CharacterCasing = Nothing
        Me.NumBox3.EnableDecimals = False
        Me.NumBox3.EnableNegative = False
        Me.NumBox3.Lines = Nothing
        Me.NumBox3.Location = New System.Drawing.Point(78, 196)
        Me.NumBox3.Multiline = Nothing
        Me.NumBox3.Name = "NumBox3"
        Me.NumBox3.ScrollBars = Nothing
        Me.NumBox3.Size = New System.Drawing.Size(37, 20)
        Me.NumBox3.TabIndex = 37
        Me.NumBox3.TabStop = Nothing
        Me.NumBox3.Text = "50"
        Me.NumBox3.UseSystemPasswordChar = Nothing
        Me.NumBox3.WordWrap = Nothing
        '
        'NumBox2
        '
        Me.NumBox2.AcceptsReturn = Nothing
        Me.NumBox2.AcceptsTab = Nothing
        Me.NumBox2.AutoCompleteCustomSource = Nothing
        Me.NumBox2.AutoCompleteMode = Nothing
        Me.NumBox2.AutoCompleteSource = Nothing
        Me.NumBox2.CharacterCasing = Nothing
        Me.NumBox2.EnableDecimals = False
        Me.NumBox2.EnableNegative = False
        Me.NumBox2.Lines = Nothing
        Me.NumBox2.Location = New System.Drawing.Point(150, 70)
        Me.NumBox2.Multiline = Nothing
        Me.NumBox2.Name = "NumBox2"
        Me.NumBox2.ScrollBars = Nothing
        Me.NumBox2.Size = New System.Drawing.Size(125, 20)
        Me.NumBox2.TabIndex = 36
        Me.NumBox2.TabStop = Nothing
        Me.NumBox2.Text = "0"
        Me.NumBox2.UseSystemPasswordChar = Nothing
        Me.NumBox2.WordWrap = Nothing
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(22, 196)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox2.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Duration"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(121, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "KM"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(23, 223)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 23)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "Calculate"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(195, 26)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Light Waves Speed = 3 * (10 ^ 8)  km/s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reflected Siganel " & _
            "One Way"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(22, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox1.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Duration"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(121, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "KM"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(22, 97)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 23)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Calculate"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 26)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Radio Waves Speed = 3 * (10 ^ 5)  km/s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reflected Si" & _
            "gnal One Way"
        '
        'NumBox1
        '
        Me.NumBox1.AcceptsReturn = Nothing
        Me.NumBox1.AcceptsTab = Nothing
        Me.NumBox1.AutoCompleteCustomSource = Nothing
        Me.NumBox1.AutoCompleteMode = Nothing
        Me.NumBox1.AutoCompleteSource = Nothing
        Me.NumBox1.CharacterCasing = Nothing
        Me.NumBox1.EnableDecimals = False
        Me.NumBox1.EnableNegative = False
        Me.NumBox1.Lines = Nothing
        Me.NumBox1.Location = New System.Drawing.Point(78, 71)
        Me.NumBox1.Multiline = Nothing
        Me.NumBox1.Name = "NumBox1"
        Me.NumBox1.ScrollBars = Nothing
        Me.NumBox1.Size = New System.Drawing.Size(37, 20)
        Me.NumBox1.TabIndex = 0
        Me.NumBox1.TabStop = Nothing
        Me.NumBox1.Text = "50"
        Me.NumBox1.UseSystemPasswordChar = Nothing
        Me.NumBox1.WordWrap = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.NumBox7)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.NumBox6)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.NumBox5)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(516, 315)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Energy In Electromagnetic Waves"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(137, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Distance in Meters"
        '
        'NumBox7
        '
        Me.NumBox7.AcceptsReturn = Nothing
        Me.NumBox7.AcceptsTab = Nothing
        Me.NumBox7.AutoCompleteCustomSource = Nothing
        Me.NumBox7.AutoCompleteMode = Nothing
        Me.NumBox7.AutoCompleteSource = Nothing
        Me.NumBox7.CharacterCasing = Nothing
        Me.NumBox7.EnableDecimals = False
        Me.NumBox7.EnableNegative = False
        Me.NumBox7.Lines = Nothing
        Me.NumBox7.Location = New System.Drawing.Point(140, 91)
        Me.NumBox7.Multiline = Nothing
        Me.NumBox7.Name = "NumBox7"
        Me.NumBox7.ScrollBars = Nothing
        Me.NumBox7.Size = New System.Drawing.Size(100, 20)
        Me.NumBox7.TabIndex = 6
        Me.NumBox7.TabStop = Nothing
        Me.NumBox7.Text = "1"
        Me.NumBox7.UseSystemPasswordChar = Nothing
        Me.NumBox7.WordWrap = Nothing
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 171)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NumBox6
        '
        Me.NumBox6.AcceptsReturn = Nothing
        Me.NumBox6.AcceptsTab = Nothing
        Me.NumBox6.AutoCompleteCustomSource = Nothing
        Me.NumBox6.AutoCompleteMode = Nothing
        Me.NumBox6.AutoCompleteSource = Nothing
        Me.NumBox6.CharacterCasing = Nothing
        Me.NumBox6.EnableDecimals = False
        Me.NumBox6.EnableNegative = False
        Me.NumBox6.Lines = Nothing
        Me.NumBox6.Location = New System.Drawing.Point(20, 145)
        Me.NumBox6.Multiline = Nothing
        Me.NumBox6.Name = "NumBox6"
        Me.NumBox6.ScrollBars = Nothing
        Me.NumBox6.Size = New System.Drawing.Size(220, 20)
        Me.NumBox6.TabIndex = 4
        Me.NumBox6.TabStop = Nothing
        Me.NumBox6.Text = "0"
        Me.NumBox6.UseSystemPasswordChar = Nothing
        Me.NumBox6.WordWrap = Nothing
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(17, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Wave average intensity in KW/m2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Electric field in V/m"
        '
        'NumBox5
        '
        Me.NumBox5.AcceptsReturn = Nothing
        Me.NumBox5.AcceptsTab = Nothing
        Me.NumBox5.AutoCompleteCustomSource = Nothing
        Me.NumBox5.AutoCompleteMode = Nothing
        Me.NumBox5.AutoCompleteSource = Nothing
        Me.NumBox5.CharacterCasing = Nothing
        Me.NumBox5.EnableDecimals = False
        Me.NumBox5.EnableNegative = False
        Me.NumBox5.Lines = Nothing
        Me.NumBox5.Location = New System.Drawing.Point(20, 91)
        Me.NumBox5.Multiline = Nothing
        Me.NumBox5.Name = "NumBox5"
        Me.NumBox5.ScrollBars = Nothing
        Me.NumBox5.Size = New System.Drawing.Size(100, 20)
        Me.NumBox5.TabIndex = 1
        Me.NumBox5.TabStop = Nothing
        Me.NumBox5.Text = "1000"
        Me.NumBox5.UseSystemPasswordChar = Nothing
        Me.NumBox5.WordWrap = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(428, 26)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "A typical laboratory field is 1000 V/m. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "What is the average intensity of an elec" & _
            "tromagnetic wave with this value for its peak field."
        '
        'MaxwellFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 341)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MaxwellFrm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Maxwell Equations and Electromagnetic Waves"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NumBox1 As MilaRel.custctrl.NumBox
    Friend WithEvents NumBox4 As MilaRel.custctrl.NumBox
    Friend WithEvents NumBox3 As MilaRel.custctrl.NumBox
    Friend WithEvents NumBox2 As MilaRel.custctrl.NumBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NumBox6 As MilaRel.custctrl.NumBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumBox5 As MilaRel.custctrl.NumBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumBox7 As MilaRel.custctrl.NumBox
End Class
