Imports eshot.functions

Public Class options

    Private Sub options_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        l_lang_options()
    End Sub

    Private Sub butputter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butputter.Click
        peditor.ShowDialog()
    End Sub

    Private Sub butwedge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butwedge.Click
        weditor.ShowDialog()
    End Sub

    Private Sub boxhost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxhost.Click
        Process.Start("http://www.bytehost.de/")
    End Sub

    Private Sub butclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butclose.Click

        ' Only a language change asks for a restart.
        If Not lang = comlang.SelectedIndex Then
            s_restart()
            Me.Close()
        Else
            Me.Close()
        End If

        ' Settings are written on every close, after the restart prompt.
        w_setting()

    End Sub

End Class
