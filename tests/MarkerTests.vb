Imports App = Virtual_Marker.My.MyProject

Public Class MarkerTests
    <Fact>
    Public Sub EachMarkerFollowsThePointerPinsOnClickAndIsRemovedFromItsMenu()
        Ui.Run(
            Sub()
                For Each marker As Form In {App.Forms.marker, App.Forms.markermed, App.Forms.markerbig}
                    Cursor.Position = New Point(500, 400)
                    marker.Show()
                    ' The marker sits 55 left of the pointer and 30 above it: the pointer at
                    ' 500,400 puts it at 445,370.
                    Assert.True(WaitFor(Function() marker.Location = New Point(445, 370)), marker.Name)
                    ' The first click pins the marker, so moving the pointer must leave it in
                    ' place.
                    ClickOn(marker)
                    Cursor.Position = New Point(600, 500)
                    WaitFor(Function() False, 100)
                    Assert.Equal(New Point(445, 370), marker.Location)
                    ' A second click releases it, and it follows again: 600,500 gives 545,470.
                    ClickOn(marker)
                    Assert.True(WaitFor(Function() marker.Location = New Point(545, 470)), marker.Name)
                    marker.ContextMenuStrip.Items(0).PerformClick()
                    Assert.True(marker.IsDisposed, marker.Name)
                Next
            End Sub)
    End Sub
End Class
