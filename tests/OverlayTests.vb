''' <summary>
''' Tests drive the application through its default form instances, closing the first open form on
''' idle and moving the opacity dialog's slider from its Shown handler.
''' </summary>
Public Class OverlayTests

    <Fact>
    Public Sub StartShowsMainWindowAndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim shownIsDefault As Boolean
        Dim closeFirstForm As EventHandler = Nothing
        closeFirstForm = Sub(sender, e)
                             ' Unhooking first keeps later idle passes from closing forms again.
                             RemoveHandler Application.Idle, closeFirstForm
                             shown = Application.OpenForms(0)
                             shownIsDefault = shown Is Global.Overlay.My.Forms.frm_main
                             shown.Close()
                         End Sub
        AddHandler Application.Idle, closeFirstForm

        Global.Overlay.My.Application.Run(New String() {})

        Assert.True(shownIsDefault)
        Assert.Equal("Overlay", shown.Text)
    End Sub

    <Fact>
    Public Sub ChangeOpacityMenuSetsMainWindowOpacityFromSlider()
        Dim main = Global.Overlay.My.Forms.frm_main
        Dim dialog = Global.Overlay.My.Forms.frm_opacity
        Dim startValue As Integer
        AddHandler dialog.Shown, Sub(sender, e)
                                     startValue = dialog.TrackBar1.Value
                                     dialog.TrackBar1.Value = 37
                                     ' Setting Value raises no Scroll event, so OnScroll is
                                     ' invoked by reflection to act like a user drag.
                                     GetType(TrackBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dialog.TrackBar1, New Object() {EventArgs.Empty})
                                     dialog.Close()
                                 End Sub
        main.Show()

        main.ContextMenuStrip.Items(0).PerformClick()

        Assert.Equal(100, startValue)
        ' Slider value 37 becomes Opacity 0.37, with the label padded by a leading space.
        Assert.Equal(0.37, main.Opacity)
        Assert.Equal(" 37%", dialog.Label1.Text)
        Using again As New Global.Overlay.frm_opacity
            again.Show(main)
            ' A new dialog owned by main starts at 37 rather than 100.
            Assert.Equal(37, again.TrackBar1.Value)
        End Using
        main.Close()
    End Sub
End Class
