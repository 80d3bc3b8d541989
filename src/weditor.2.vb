''' <summary>
''' Form that calls two setup routines from functions when it loads, and on every close calls
''' functions.w_wedlist and sets options.Enabled back to True.
''' </summary>
Public Class weditor
#Region ": Subs und Funktionen :"

    ' ######    LOADING

    Private Sub weditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Initialisierung
        functions.l_lang_wedge()
        functions.l_wedlist()

    End Sub

    ' ######    CLOSING

    Private Sub weditor_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing

        ' Schließen
        functions.w_wedlist()
        ' This runs for every close, including the close button and the window's own close box.
        options.Enabled = True

    End Sub

    ''' <summary>
    ''' Calls Me.Close rather than hiding the form, so the FormClosing handler still runs.
    ''' </summary>
    Private Sub butclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butclose.Click

        ' Schließen
        Me.Close()

    End Sub

#End Region
End Class
