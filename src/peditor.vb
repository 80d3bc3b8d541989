' Loads the selected putter's table into the boxes, and saves them on close and before each switch
' of putter.
Imports eshot.functions

Public Class peditor
    Private Sub peditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        l_lang_putter()

        l_putter_peditor()
        l_putlist()
    End Sub

    Private Sub butclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butclose.Click
        w_putlist()
        Me.Close()
    End Sub

    Private Sub computter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles computter.SelectedIndexChanged
        ' Saves to the old putterdir before switching, or the new table would be overwritten.
        w_putlist()
        l_putter_peditor()
        l_putlist()
    End Sub
End Class
