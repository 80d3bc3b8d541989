''' <summary>
''' Form where editing the yard or height text reruns a fixed sequence of calculation routines, and
''' the plus and minus buttons step the height by 0.1.
''' </summary>
Public Class programm


    Private Sub butplus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butplus.Click
        ' The text is converted to a number, 0.1 is added, and the result is written back as text,
        ' which fires txtheight_Changed.
        txtheight.Text += 0.1
    End Sub

    Private Sub butminus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butminus.Click
        txtheight.Text -= 0.1
    End Sub

    Private Sub butsize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butsize.Click
        e_size()
    End Sub

    Private Sub butoption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butoption.Click
        options.Show()
        ' Disables this form while the options form is shown.
        Me.Enabled = False
    End Sub

    Private Sub txtyard_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtyard.TextChanged
        r_yard()
        r_height()
        l_putter()
        c_putter()
        c_wedge()

    End Sub

    Private Sub txtheight_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtheight.TextChanged
        r_yard()
        r_height()
        c_putter()

    End Sub

    Private Sub programm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        startup.Close()
        l_setting()
        l_lang_programm()
        ' This assignment fires txtheight_Changed, so its routines run once at load.
        txtheight.Text = 0
    End Sub
End Class
