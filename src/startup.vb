Imports eshot.functions

Public Class startup

    Private Sub startup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Settings load first: l_lang_startup reads lang and s_update reads upda.
        l_setting() 'Load Settings
        l_lang_startup() 'Load Lang Startup

        SetStyle(ControlStyles.AllPaintingInWmPaint, True) 'No Flicker

        s_update() 'Search for Updates

    End Sub

End Class
