Imports System.IO
Imports System.ComponentModel

Public Class PropertyPage
    Friend myPropertyGrid As PropertyGrid
    Private myControl As serial_port_control

    Sub New(ByVal ctrl As serial_port_control)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myControl = ctrl
        PropertyLoad(False)
    End Sub

    Private Sub PropertyLoad(ByVal advanced As Boolean)
        ' Disposing the former grid takes it off the form, so only the new one stays.
        If myPropertyGrid IsNot Nothing Then myPropertyGrid.Dispose()
        myPropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.Controls.Add(myPropertyGrid)
        myPropertyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        ' Bringing the Fill grid to the front makes it dock last, so it takes only the space above
        ' the bottom panel.
        myPropertyGrid.BringToFront()

        myPropertyGrid.SelectedObject = myControl
        AddHandler myPropertyGrid.PropertyValueChanged, AddressOf myPropertyGrid_PropertyValueChanged

        Dim attributeArray(6) As Attribute
        attributeArray(0) = New CategoryAttribute("Author Credits")
        attributeArray(1) = New CategoryAttribute("Meter I/O Setting")
        attributeArray(2) = New CategoryAttribute("Frequency I/O Setting")
        attributeArray(3) = New CategoryAttribute("Comports I/O Settings")
        attributeArray(4) = New CategoryAttribute("Calculator I/O Range Setting")
        attributeArray(5) = New CategoryAttribute("RF_Meter_SerialPort")
        attributeArray(6) = New BrowsableAttribute(True)
        ' No shows only the properties marked Browsable(False), which are the hidden settings;
        ' Default shows the normal ones.
        If (advanced) Then
            attributeArray = New Attribute(0) {}
            attributeArray(0) = BrowsableAttribute.No
            myPropertyGrid.BrowsableAttributes = New AttributeCollection(attributeArray)
        Else
            attributeArray = New Attribute(0) {}
            attributeArray(0) = BrowsableAttribute.Default
            myPropertyGrid.BrowsableAttributes = New AttributeCollection(attributeArray)
        End If
        myPropertyGrid.Refresh()
    End Sub

    Private Sub UpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        ' Refreshes every 3000 ms, only while connected and not minimized or maximized.
        If myControl.Status = serial_port_control.StatusCom.Connected AndAlso Me.WindowState = FormWindowState.Normal Then
            myPropertyGrid.Refresh()
        End If
    End Sub

    Private Sub BtnStopStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStopStart.Click
        myControl.StartStopConnection()
        ' The timer refreshes only while connected, so a stop is shown here.
        myPropertyGrid.Refresh()
    End Sub

    Private Sub myPropertyGrid_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs)
        ' Saves only when the value really differs, so re-entering the same value writes nothing.
        ' Mono's grid hands the new value as OldValue too, but raises no event for an unchanged one.
        If e.OldValue <> e.ChangedItem.Value OrElse Type.GetType("Mono.Runtime") IsNot Nothing Then
            myControl.SaveSettings()
        End If
    End Sub

    Private Sub PropertyPage_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated fires on every focus; Start on a running timer leaves it running.
        UpdateTimer.Start()
    End Sub

    Private Sub PropertyPage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops ticks from refreshing the grid while the form closes.
        UpdateTimer.Enabled = False
    End Sub

    Private Sub AdvancedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedCheckBox.CheckedChanged
        If AdvancedCheckBox.Checked Then
            PropertyLoad(True)
        Else
            PropertyLoad(False)
        End If
    End Sub

    Private Sub BtnComInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnComInfo.Click
        Process.Start(Path.Combine(My.Application.Info.DirectoryPath, "SerialPortInfo.exe"))
    End Sub
End Class
