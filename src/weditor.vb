' Fills the boxes from the wedge table on load and writes them back to it on close.
Imports eshot.functions

Public Class weditor

    Private Sub weditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        l_lang_wedge()

        l_wedlist()

    End Sub

    Private Sub butclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butclose.Click
        w_wedlist()
        Me.Close()
    End Sub

End Class
