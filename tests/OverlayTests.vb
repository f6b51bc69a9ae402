Public Class OverlayTests

    <Fact>
    Public Sub StartShowsMainWindowAndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim shownIsDefault As Boolean
        Dim closeFirstForm As EventHandler = Nothing
        closeFirstForm = Sub(sender, e)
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
End Class
