Public Class main
    ''' <summary>
    ''' Creates functionality of a virtual marker similar to those used in playstation games such as Forza Motorsport 4. This is a simple tool to help
    ''' users when playing games such as EverQuest 2, SWTOR, or WoW.
    ''' </summary>
    ''' <remarks>Only works if the game is set to "Windowed Mode". Also allows user to place a marker on
    ''' the edge of the screen as a form is immobile.</remarks>
    Private CheckState As String 'This is used to define the state of the radiobuttons. Not used for processing functions.
    ''' <summary>
    ''' CheckState must be exactly "small", "med" or "big", matching the strings set in
    ''' checkRadioButton_Tick. Any other value neither hides this window nor shows a marker.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click 'Defines what size marker to show when "PlaceMarker" is pressed.
        If CheckState = "small" Then Me.Hide() : marker.Show()
        If CheckState = "med" Then Me.Hide() : markermed.Show()
        If CheckState = "big" Then Me.Hide() : markerbig.Show()
    End Sub
    ''' <summary>
    ''' Polls the radio buttons every 1 ms (the designer sets Interval = 1 and Enabled = True), and
    ''' this is the only place CheckState is set. Until the first tick, CheckState is Nothing and
    ''' Place Marker does nothing.
    ''' </summary>
    Private Sub checkRadioButton_Tick(sender As System.Object, e As System.EventArgs) Handles checkRadioButton.Tick
        'This a background timer that just changes the CheckState to the state of the Radiobutton.Checked = True in a continuous loop.
        If RadioButton1.Checked = True Then CheckState = "small"
        If RadioButton2.Checked = True Then CheckState = "med"
        If RadioButton3.Checked = True Then CheckState = "big"
    End Sub
    Private Sub main_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'Closes application.
        Me.Close()
    End Sub
    Private Sub ViewWindowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewWindowToolStripMenuItem.Click
        ' This is the only way back to the main window once Place Marker or a tray item has hidden
        ' it.
        Me.Show() 'Show current form
    End Sub
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Create small marker
        Me.Hide()
        marker.Show()
    End Sub
    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Creates med marker
        Me.Hide()
        markermed.Show()
    End Sub
    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Create large marker
        Me.Hide()
        markerbig.Show()
    End Sub
    Private Sub RemoveMarkerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RemoveMarkerToolStripMenuItem.Click
        marker.Close() 'Close small marker
    End Sub
    Private Sub RemoveMarkerToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RemoveMarkerToolStripMenuItem1.Click
        markermed.Close() 'close med marker
    End Sub
    Private Sub RemoveMarkerToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles RemoveMarkerToolStripMenuItem2.Click
        markerbig.Close() 'close large marker
    End Sub
    Private Sub main_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        NotifyIcon1.Visible = False 'Takes the tray icon away; under Mono a disposed icon left visible stops the program from ending
    End Sub
    Private Sub RemoveAllMarkersToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RemoveAllMarkersToolStripMenuItem.Click
        'Close all markers
        marker.Close()
        markerbig.Close()
        markermed.Close()
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Hiding keeps the form alive, and NotifyIcon1 stays visible, so the tray menu's View
        ' Window item can bring it back.
        Me.Hide() 'minimize to desktop
    End Sub
End Class
