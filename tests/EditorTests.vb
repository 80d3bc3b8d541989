''' <summary>
''' Checks that the putter and wedge editors write an edited box back to its table: the putter
''' editor before it loads another putter table, and the wedge editor when it closes.
''' </summary>
Public Class EditorTests

    <Fact>
    Public Sub PutterEditorSavesBeforeSwitchingPutter()
        TestFolder.Use()
        TestFolder.SetLine("bin/putter/user.txt", 25, "40")
        TestFolder.SetLine("bin/putter/beginner.txt", 25, "33")
        Dim peditor As eshot.peditor = Forms().peditor
        peditor.Show()
        Assert.Equal("40", peditor.t12.Text)
        peditor.t12.Text = "41"
        ' Index 1 loads beginner.txt, so user.txt must already hold 41 and the box must show the
        ' beginner value 33.
        peditor.computter.SelectedIndex = 1
        Assert.Equal("41", TestFolder.GetLine("bin/putter/user.txt", 25))
        Assert.Equal("33", peditor.t12.Text)
    End Sub

    <Fact>
    Public Sub WedgeEditorSavesOnClose()
        TestFolder.Use()
        TestFolder.SetLine("bin/wedge.txt", 3, "20")
        Dim weditor As eshot.weditor = Forms().weditor
        weditor.Show()
        Assert.Equal("20", weditor.t1.Text)
        weditor.t1.Text = "21"
        weditor.Close()
        Assert.Equal("21", TestFolder.GetLine("bin/wedge.txt", 3))
    End Sub

End Class
