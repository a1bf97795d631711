''' <summary>
''' A Windows Forms calculator that multiplies a speed by a time and halves the product. Button3
''' uses the radio-wave speed with ComboBox1's unit, and Button4 uses light speed with ComboBox2's
''' unit. Both buttons set the shared field T from their box before computing. Button1 derives a
''' value from NumBox5 and light speed.
''' </summary>
Public Class MaxwellFrm
    Private RadioWaveSpeed As Decimal = 300000
    Private LightSpeed As Decimal = 300000000
    ''' <summary>
    ''' Starts at the microsecond factor, matching ComboBox1's default, but each button click
    ''' overwrites it.
    ''' </summary>
    Private T As Decimal = 0.000001D

    Private Sub MaxwellFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.DataSource = System.Enum.GetValues(GetType(TypeTime))
        ' Assigning an enum member as an index works because the members are numbered 0 to 6 in
        ' declaration order, the same order GetValues lists them, so µSec selects item 4.
        ComboBox1.SelectedIndex = TypeTime.µSec

        ComboBox2.DataSource = System.Enum.GetValues(GetType(TypeTime))
        ComboBox2.SelectedIndex = TypeTime.nSec

        Me.TabControl1.TabPages(0).BackColor = Color.Beige
        Me.TabControl1.TabPages(1).BackColor = Color.Beige

        Me.TabPage2.Enabled = False
    End Sub

    Enum TypeTime
        Hour
        Min
        Sec
        mSec
        µSec
        nSec
        pSec
    End Enum

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' SelectedValue holds the boxed enum member, so CInt yields its ordinal for matching.
        Select Case CInt(ComboBox1.SelectedValue)
            Case TypeTime.Hour
                T = 3600
            Case TypeTime.Min
                T = 60
            Case TypeTime.Sec
                T = 1
            Case TypeTime.mSec
                T = 0.001D
            Case TypeTime.µSec
                T = 0.000001D
            Case TypeTime.nSec
                T = 0.000000001D
            Case TypeTime.pSec
                T = 0.000000000001D
            Case Else
                T = 0.000001D
        End Select

        ' The text is converted to a number implicitly, so non-numeric input throws. For example,
        ' 10 with µSec gives 300000 × 10 × 0.000001 / 2 = 1.5.
        NumBox2.Text = CDec(RadioWaveSpeed * NumBox1.Text * T / 2)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Select Case CInt(ComboBox2.SelectedValue)
            Case TypeTime.Hour
                T = 3600
            Case TypeTime.Min
                T = 60
            Case TypeTime.Sec
                T = 1
            Case TypeTime.mSec
                T = 0.001D
            Case TypeTime.µSec
                T = 0.000001D
            Case TypeTime.nSec
                T = 0.000000001D
            Case TypeTime.pSec
                T = 0.000000000001D
            Case Else
                T = 0.000001D
        End Select

        ' For example, 10 with nSec gives 300000000 × 10 × 0.000000001 / 2 = 1.5.
        NumBox4.Text = CDec(LightSpeed * NumBox3.Text * T / 2)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Mono's shell-execute does not run xdg-open for a URL, so it is started by name there.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            System.Diagnostics.Process.Start("xdg-open", LinkLabel1.Text)
        Else
            System.Diagnostics.Process.Start(LinkLabel1.Text)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' For example, an input of 2 gives 2000² = 4000000.
        Dim A As Decimal = (1000 * NumBox5.Text) ^ 2
        Dim Constant As Decimal = 0.00000251327412287183D
        ' With an input of 2, this is 0.00000251327412287183 / 4000000 × 300000000 ≈ 0.000188.
        NumBox6.Text = Constant / A * LightSpeed
    End Sub
End Class
