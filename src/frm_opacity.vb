''' <summary>
''' Ties frm_main's opacity to a percentage trackbar: loading reads the current opacity in,
''' scrolling writes it back, and both refresh the label.
''' </summary>
Public Class frm_opacity

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        ' A trackbar value of 80 becomes an opacity of 0.8.
        frm_main.Opacity = TrackBar1.Value / 100
        Label1.Text = Str(TrackBar1.Value) + "%"

    End Sub

    Private Sub frm_opacity_Load( _
ByVal sender As Object, _
ByVal e As System.EventArgs _
) Handles Me.Load

        TrackBar1.Value = CInt(frm_main.Opacity * 100)

        Label1.Text = Str(TrackBar1.Value) + "%"

    End Sub
End Class
