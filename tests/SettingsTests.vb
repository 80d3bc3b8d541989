''' <summary>
''' Opens the settings window from the main window and checks three things: what closing it writes
''' to set.ini, what it loads into the functions fields, and what it does to the main window,
''' including a language change that replaces that window.
''' </summary>
Public Class SettingsTests

    Private Const Settings As String = "bin/set.ini"

    Private Function OpenSettings() As eshot.options
        Forms().programm.Show()
        Forms().programm.butoption.PerformClick()
        ' While the settings window is open the main window stays disabled, and each way of
        ' closing it must enable the main window again.
        Assert.False(Forms().programm.Enabled)
        Return Forms().options
    End Function

    <Fact>
    Public Sub CloseWritesEverySettingAndEnablesTheMainWindow()
        TestFolder.Use()
        Dim options As eshot.options = OpenSettings()
        options.boxtop.Checked = True
        options.boxtask.Checked = False
        options.boxupdate.Checked = True
        options.boxwed.Checked = False
        options.txtadd.Text = "0.3"
        options.txtsubt.Text = "0.5"
        options.computter.SelectedIndex = 3
        options.butclose.PerformClick()
        Assert.True(Forms().programm.Enabled)
        Assert.Equal({"0", "1", "0", "1", "0", "0.3", "0.5", "3"},
                     {7, 10, 13, 16, 19, 22, 25, 28}.Select(Function(index) TestFolder.GetLine(Settings, index)))
        ' Opened again, the window shows what it saved.
        Assert.Equal("0.3", OpenSettings().txtadd.Text)
        functions.l_setting()
        Assert.Equal({0, 1, 0, 1, 0, 0.3, 0.5, 3},
                     {functions.lang, functions.top, functions.task, functions.upda, functions.wed, functions.add, functions.subt, functions.putter})
        ' A gap saved empty loads as 0, and the settings after it still load.
        Forms().options.txtadd.Text = ""
        Forms().options.butclose.PerformClick()
        OpenSettings().butclose.PerformClick()
        Assert.Equal({0, 0.5, 3}, {functions.add, functions.subt, functions.putter})
    End Sub

    <Fact>
    Public Sub SettingThatFailsToLoadLeavesTheFileWritable()
        TestFolder.Use()
        ' An empty putter line must not stop the close button from writing that setting back, here
        ' as 0.
        TestFolder.SetLine(Settings, 28, "")
        OpenSettings().butclose.PerformClick()
        Assert.Equal("0", TestFolder.GetLine(Settings, 28))
    End Sub

    <Fact>
    Public Sub OtherCloseEnablesTheMainWindowAndWritesNothing()
        TestFolder.Use()
        Dim before As String = IO.File.ReadAllText(Settings)
        Dim options As eshot.options = OpenSettings()
        options.boxtop.Checked = True
        options.Close()
        Assert.True(Forms().programm.Enabled)
        ' Closing the window any way other than its close button leaves the file exactly as it
        ' was.
        Assert.Equal(before, IO.File.ReadAllText(Settings))
    End Sub

    <Fact>
    Public Sub NewLanguageRestartsTheMainWindowInIt()
        TestFolder.Use()
        Dim first As eshot.programm = Forms().programm
        Dim options As eshot.options = OpenSettings()
        options.comlang.SelectedIndex = 1
        Using answer As New DialogAnswer(DialogResult.Yes)
            options.butclose.PerformClick()
            ' A new language brings exactly one question, captioned msgsavsethe; Yes saves the
            ' language and replaces the main window with a new one in German.
            Assert.Equal({functions.msgsavsethe}, answer.Captions)
        End Using
        Assert.Equal("1", TestFolder.GetLine(Settings, 7))
        Assert.True(first.IsDisposed)
        Assert.True(Forms().programm.Visible)
        Assert.True(Forms().programm.Enabled)
        Assert.Equal("Höhe:", Forms().programm.lblheight.Text)
    End Sub

End Class
