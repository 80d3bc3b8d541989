Imports eshot.functions

Public Class options

    Private Sub options_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read set.ini again, as the putter editor does: the values loaded at start are stale once
        ' this window has saved, and a second Close would write them back.
        l_setting()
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

        ' Settings are written on every close, before the restart prompt: the restarted main
        ' window reads them, and after Close this window's controls are gone.
        w_setting()

        ' Only a language change asks for a restart.
        If Not lang = comlang.SelectedIndex Then
            ' Mono does not close a disabled form, so the restart could not close the main window.
            programm.Enabled = True
            s_restart()
            Me.Close()
        Else
            Me.Close()
        End If

    End Sub

    Private Sub options_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        ' Every close path ends here, so the main window disabled by butoption_Click is usable again.
        programm.Enabled = True
    End Sub

End Class
