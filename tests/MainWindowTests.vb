Imports App = Virtual_Marker.My.MyProject

Public Class MainWindowTests
    <Fact>
    Public Sub PlaceMarkerHidesTheWindowAndShowsTheChosenSize()
        Ui.Run(
            Sub()
                Dim main = App.Forms.main
                ' The CType makes each tuple's second item a Form, so one array can hold the three
                ' different marker form types.
                Dim sizes = {(main.RadioButton1, CType(App.Forms.marker, Form)), (main.RadioButton2, App.Forms.markermed), (main.RadioButton3, App.Forms.markerbig)}
                For Each size In sizes
                    ' Button1 hides the main window, so each round has to show it again before the
                    ' next size is chosen.
                    main.Show()
                    size.Item1.PerformClick()
                    ' The condition never holds, so this pumps the message queue for the full 100
                    ' ms.
                    WaitFor(Function() False, 100) 'lets checkRadioButton take the choice
                    main.Button1.PerformClick()
                    Assert.False(main.Visible)
                    Assert.True(size.Item2.Visible, size.Item2.Name)
                    ' Closing the marker before the next round means each round checks only the
                    ' form of its own size.
                    size.Item2.Close()
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub MinimizeToDesktopHidesTheWindowAndViewWindowShowsIt()
        Ui.Run(
            Sub()
                Dim main = App.Forms.main
                main.Show()
                ' Button2 only hides the window, so the same instance is still there for the tray
                ' menu to show again.
                main.Button2.PerformClick()
                Assert.False(main.Visible)
                main.ViewWindowToolStripMenuItem.PerformClick()
                Assert.True(main.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub TrayMenuPlacesAndRemovesEachMarker()
        Ui.Run(
            Sub()
                Dim main = App.Forms.main
                main.Show()
                Dim items = {main.ToolStripMenuItem1, main.ToolStripMenuItem2, main.ToolStripMenuItem3}
                Dim markers As Form() = {App.Forms.marker, App.Forms.markermed, App.Forms.markerbig}
                For i = 0 To 2
                    items(i).PerformClick()
                    Assert.True(markers(i).Visible, markers(i).Name)
                    ' The first drop-down item under each tray entry removes that marker, which
                    ' the test checks by its being disposed, not just hidden.
                    items(i).DropDownItems(0).PerformClick()
                    Assert.True(markers(i).IsDisposed, markers(i).Name)
                Next
                ' The array is read again because the forms it held were disposed, and My.Forms
                ' gives a new default instance after that.
                markers = {App.Forms.marker, App.Forms.markermed, App.Forms.markerbig}
                For Each item In items
                    item.PerformClick()
                Next
                Assert.All(markers, Sub(marker) Assert.True(marker.Visible))
                ' One menu item disposes all three markers at once.
                main.RemoveAllMarkersToolStripMenuItem.PerformClick()
                Assert.All(markers, Sub(marker) Assert.True(marker.IsDisposed))
            End Sub)
    End Sub

    <Fact>
    Public Sub CloseApplicationEndsTheProgram()
        Ui.Run(
            Sub()
                Dim main As Virtual_Marker.main = Nothing
                Dim shown As Boolean
                ' The timer ticks only after Application.Run's message loop starts, so the click
                ' comes after startup has shown the main form. Stopping it first makes it fire
                ' just once.
                Dim closer As New Timer With {.Interval = 50, .Enabled = True}
                AddHandler closer.Tick, Sub()
                                            closer.Stop()
                                            main = App.Forms.main
                                            shown = main.Visible
                                            main.ToolStripMenuItem4.PerformClick()
                                        End Sub
                ' This returns only when the program ends, which the tray item's click brings
                ' about.
                App.Application.Run({})
                Assert.True(shown)
                Assert.True(main.IsDisposed)
                Assert.False(main.NotifyIcon1.Visible)
            End Sub)
    End Sub
End Class
