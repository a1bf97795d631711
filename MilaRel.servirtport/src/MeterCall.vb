Public Class MeterCall
	Public Delegate Sub MeterCallisChangingHandle(ByVal sender As Object, ByVal e As EventArgsCom.MeterCallisChangingEventArgs)
	Public Event MeterCallEvent As MeterCallisChangingHandle
	Private m_minValue As Integer = 0
	Private m_maxValue As Integer = 0
	Public Property MinValue() As Integer
		Get
			Return m_minValue
		End Get
		Set(ByVal value As Integer)
			m_minValue = value
		End Set
	End Property
	Public Property MaxValue() As Integer
		Get
			Return m_maxValue
		End Get
		Set(ByVal value As Integer)
			m_maxValue = value
		End Set
	End Property
	Public Sub New()

		' This call is required by the Windows Form Designer.
		Me.InitializeComponent()

		' Add any initialization after the InitializeComponent() call.

	End Sub
	''' <summary>
	''' min and max must lie in -1023..1023, the spin boxes' designer range, because Load assigns
	''' them to Value, which throws outside it.
	''' </summary>
	Public Sub New(ByVal min As Integer, ByVal max As Integer)

		' This call is required by the Windows Form Designer.
		Me.InitializeComponent()
		MinValue = min
		MaxValue = max

		' Add any initialization after the InitializeComponent() call.

	End Sub
	''' <summary>
	''' Only this path reports with the final flag True, raised before Close.
	''' </summary>
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		MaxValue = CInt(Me.MaxUpDown.Value)
		MinValue = CInt(Me.MinUpDown.Value)
		Dim ev As New EventArgsCom.MeterCallisChangingEventArgs(MinValue, MaxValue, True)
		RaiseEvent MeterCallEvent(Me, ev)
		Me.Close()
	End Sub

	Private Sub MeterCall_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.WindowState = FormWindowState.Normal
		' Each changed assignment raises ValueChanged, so the caller gets non-final events during
		' load; max goes first, so that event still pairs it with min 0.
		MaxUpDown.Value = m_maxValue
		MinUpDown.Value = m_minValue
		Button1.Focus()
	End Sub

	Private Sub MinUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinUpDown.ValueChanged
		Dim ev As New EventArgsCom.MeterCallisChangingEventArgs(CInt(MinUpDown.Value), CInt(MaxUpDown.Value), False)
		RaiseEvent MeterCallEvent(Me, ev)
	End Sub

	Private Sub MaxUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxUpDown.ValueChanged
		Dim ev As New EventArgsCom.MeterCallisChangingEventArgs(CInt(MinUpDown.Value), CInt(MaxUpDown.Value), False)
		RaiseEvent MeterCallEvent(Me, ev)
	End Sub

	Private Sub MeterCall_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
		' Closes without a final event, so the caller keeps only the last non-final pair.
		If e.KeyCode = Keys.E Then
			Me.Close()
		End If
	End Sub

	Private Sub Button1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Button1.PreviewKeyDown
		If e.KeyCode = Keys.E Then
			Me.Close()
		End If
	End Sub

	Private Sub TableLayoutPanel1_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles TableLayoutPanel1.PreviewKeyDown
		If e.KeyCode = Keys.E Then
			Me.Close()
		End If
	End Sub
End Class
