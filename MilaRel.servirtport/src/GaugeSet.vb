''' <summary>
''' A form for editing minimum and maximum limits for four readings and passing them on. The
''' two-array constructor fills the eight text boxes, with index 0 for dBm, 1 for watt, 2 for volt
''' and 3 for relative dBm. The submit button rebuilds both arrays from the boxes in that same order
''' and raises GaugeisChangingEvent with them. Pressing T on the form, any box or the button closes
''' it.
''' </summary>
Public Class GaugeSet

    ''' <summary>
    ''' Empty until the first submit. This one holds the minimums of all four readings, not only
    ''' dBm.
    ''' </summary>
    Friend dBmMinValues = New String(-1) {}
    Friend dBmMaxValues = New String(-1) {}

#Region " EVENTS "
    Public Delegate Sub GaugeisChangingHandle(ByVal sender As Object, ByVal e As EventArgsCom.GaugeisChangingEventArgs)
    Public Event GaugeisChangingEvent As GaugeisChangingHandle
#End Region

#Region " EVENTS FUNCTION"

    Private Sub BtnSubmit_Volt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubmit_Volt.Click

        SubmitValues()

    End Sub
#End Region

#Region "GAUGESET FORM FUNCTION"

    Private Sub SubmitValues()

        ' The index order must match the constructor, so a form reopened with these arrays shows
        ' each value in its own box.
        dBmMinValues = New String() {dBmMinBox.Text, WattMinBox.Text, VoltMinBox.Text, dBmMinRelBox.Text}
        dBmMaxValues = New String() {dBmMaxBox.Text, WattMaxBox.Text, VoltMaxBox.Text, dBmMaxRelBox.Text}

        Dim thisEvent As New EventArgsCom.GaugeisChangingEventArgs(dBmMinValues, dBmMaxValues, True)

        'trigger event that data is changed
        RaiseEvent GaugeisChangingEvent(Me, thisEvent)

    End Sub
#End Region

#Region "GAUGESET FORM EVENTS"

    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Each array needs at least four elements, or the indexing below throws.
    ''' </summary>
    Public Sub New(ByVal dBmMinValues() As String, ByVal dBmMaxValues() As String)
        InitializeComponent()

        dBmMinBox.Text = dBmMinValues(0)
        dBmMaxBox.Text = dBmMaxValues(0)
        WattMinBox.Text = dBmMinValues(1)
        WattMaxBox.Text = dBmMaxValues(1)
        VoltMinBox.Text = dBmMinValues(2)
        VoltMaxBox.Text = dBmMaxValues(2)
        dBmMinRelBox.Text = dBmMinValues(3)
        dBmMaxRelBox.Text = dBmMaxValues(3)
    End Sub


    Private Sub GaugeSet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub
    Private Sub GaugeSet_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing


    End Sub
#End Region

#Region "GAUGESET FORM CONTROL EVENTS"


    Private Sub GaugeSet_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles MyBase.PreviewKeyDown

        If e.KeyCode = Keys.T Then
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' A single handler for all eight boxes, so T closes the form wherever focus is, even while
    ''' typing in a box.
    ''' </summary>
    Private Sub dBmMaxBox_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles dBmMaxBox.PreviewKeyDown, dBmMinRelBox.PreviewKeyDown, dBmMaxRelBox.PreviewKeyDown, _
              dBmMinBox.PreviewKeyDown, WattMinBox.PreviewKeyDown, VoltMaxBox.PreviewKeyDown, _
              WattMaxBox.PreviewKeyDown, VoltMinBox.PreviewKeyDown
        If e.KeyCode = Keys.T Then
            Me.Close()
        End If

    End Sub
    Private Sub BtnSubmit_Volt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnSubmit_Volt.KeyDown

        If e.KeyCode = Keys.T Then
            Me.Close()
        End If

    End Sub


#End Region

End Class
