''' <summary>
''' Editor form that runs four setup calls on load, then defaults computter to its first entry. Each
''' selection change calls w_putlist before reloading, and closing calls w_putlist and re-enables
''' options.
''' </summary>
Public Class peditor

    Private Sub peditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        l_setting()
        l_lang_putter()
        l_putter_peditor()
        l_putlist()
        ' Setting index 0 here raises SelectedIndexChanged, so the handler below runs w_putlist
        ' and both reload calls again.
        If computter.SelectedIndex = -1 Then
            computter.SelectedIndex = 0
        End If

    End Sub


    Private Sub peditor_FormClosing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        w_putlist()
        options.Enabled = True

    End Sub

    Private Sub butclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butclose.Click
        Me.Close()

    End Sub

   
    Private Sub computter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles computter.SelectedIndexChanged
        w_putlist()
        l_putter_peditor()
        l_putlist()

    End Sub
End Class
