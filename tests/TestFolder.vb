<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program reads and writes its tables relative to the working folder, so each test works in a
''' fresh copy of the shipped bin folder and drives the default form instances of its own thread.
''' </summary>
Friend Module TestFolder

    Friend Function Forms() As eshot.My.MyProject.MyForms
        Return eshot.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' Disposes the forms an earlier test left open, pins the culture for typed numbers and makes a
    ''' fresh copy of the shipped tables the working folder.
    ''' </summary>
    Friend Sub Use()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim folder As String = Path.Combine(Path.GetTempPath(), "eshot-test-" & Guid.NewGuid().ToString("N"))
        Dim shipped As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bin")
        For Each file As String In Directory.GetFiles(shipped, "*", SearchOption.AllDirectories)
            Dim target As String = Path.Combine(folder, "bin", file.Substring(shipped.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            IO.File.Copy(file, target)
        Next
        Directory.SetCurrentDirectory(folder)
    End Sub

    ''' <summary>Sets line <paramref name="index"/>, counted from 0, of a table file.</summary>
    Friend Sub SetLine(ByVal file As String, ByVal index As Integer, ByVal value As String)
        Dim lines As String() = IO.File.ReadAllLines(file)
        lines(index) = value
        IO.File.WriteAllLines(file, lines)
    End Sub

    Friend Function GetLine(ByVal file As String, ByVal index As Integer) As String
        Return IO.File.ReadAllLines(file)(index)
    End Function

End Module

''' <summary>
''' Answers every modal dialog that opens on this thread, such as a MessageBox, and keeps its caption.
''' </summary>
Friend Class DialogAnswer
    Implements IDisposable

    Private ReadOnly timer As New Timer With {.Interval = 100}
    Friend ReadOnly Captions As New List(Of String)

    Friend Sub New(ByVal answer As DialogResult)
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                If dialog IsNot Nothing Then
                    Captions.Add(dialog.Text)
                    dialog.DialogResult = answer
                End If
            End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub

End Class
