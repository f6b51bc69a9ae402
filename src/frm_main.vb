''' <summary>
''' Main window; its menu item shows frm_opacity as a modal dialog owned by this form.
''' </summary>
Public Class frm_main

    Private Sub ChangeOpacityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeOpacityToolStripMenuItem.Click

        frm_opacity.ShowDialog(Me)

    End Sub
End Class
