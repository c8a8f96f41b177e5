Public Class markerbig
    ''' <summary>
    ''' Holds "moving" or "stopped"; Load sets "moving" and each click toggles it.
    ''' </summary>
    Dim curstate As String

    Private Sub markerbig_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        If curstate = "moving" Then
            ' Moved once more before the timer stops, so the marker pins at the latest pointer
            ' position.
            Me.Location = New Point(Cursor.Position.X - 55, Cursor.Position.Y - 30)
            MouseToWindowLoc.Stop()
            Cursor.Show()
            curstate = "stopped"
        ElseIf curstate = "stopped" Then
            Cursor.Hide()
            MouseToWindowLoc.Start()
            curstate = "moving"
        End If
    End Sub

    Private Sub markerbig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        curstate = "moving"
        Cursor.Hide()
    End Sub

    Private Sub MouseToWindowLoc_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MouseToWindowLoc.Tick
        ' Offsets the form from the pointer: pointer (500, 400) puts the form at (445, 370).
        Me.Location = New Point(Cursor.Position.X - 55, Cursor.Position.Y - 30)
    End Sub

    Private Sub RemoveMarkerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveMarkerToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub markerbig_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If curstate = "moving" Then Cursor.Show() 'Balances the Cursor.Hide of Load or of the last click
    End Sub
End Class
