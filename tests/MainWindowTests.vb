''' <summary>
''' Drives the main window through its boxes and buttons and checks the percentage labels it
''' computes from the putter table, the wedge table and the gaps in set.ini. Each test seeds only
''' the lines it needs in a fresh folder, so every expected number follows from those lines.
''' </summary>
Public Class MainWindowTests

    ' The k-yard row of a putter table stands on line 2k + 1; a wedge.txt value read at index n on
    ' line n - 2; the gaps on lines 22 and 25 of set.ini.
    Private Const UserTable As String = "bin/putter/user.txt"
    Private Const WedgeTable As String = "bin/wedge.txt"

    Private Function ShowMainWindow() As eshot.programm
        Dim programm As eshot.programm = Forms().programm
        programm.Show()
        Return programm
    End Function

    <Fact>
    Public Sub PutterStrengthBetweenTwoRowsWithHeight()
        TestFolder.Use()
        TestFolder.SetLine(UserTable, 25, "40")
        TestFolder.SetLine(UserTable, 27, "44")
        TestFolder.SetLine("bin/set.ini", 22, "0.3")
        Dim programm As eshot.programm = ShowMainWindow()
        programm.txtyard.Text = "12.3"
        programm.txtheight.Text = "1.5"
        ' Rows 12 and 13 hold 40 and 44, so 12.3 yards gives 40 + 0.3 × 4 = 41.2. With height 1.5
        ' and gap 0.3, the second label shows 41.2 + 1.5 × 0.3 × 10 = 45.7.
        Assert.Equal("41.2 %", programm.lblyard1.Text)
        Assert.Equal("45.7 %", programm.lblyard2.Text)
    End Sub

    <Fact>
    Public Sub HeightButtonsStepByATenth()
        TestFolder.Use()
        Dim programm As eshot.programm = ShowMainWindow()
        programm.butplus.PerformClick()
        programm.butplus.PerformClick()
        ' Two clicks give 0.2, so the height starts at 0 and each click moves it by 0.1.
        Assert.Equal("0.2", programm.txtheight.Text)
        programm.butminus.PerformClick()
        Assert.Equal("0.1", programm.txtheight.Text)
    End Sub

    <Fact>
    Public Sub WedgeChipValuesOfAllThreeWedges()
        TestFolder.Use()
        For Each entry As Integer() In {({5, 20}), ({7, 35}), ({28, 25}), ({30, 40}), ({51, 10}), ({53, 30}),
                                        ({74, 5}), ({76, 10}), ({81, 3}), ({83, 6}), ({88, 2}), ({90, 4})}
            ' Shifts each wedge index n to its file line n - 2, so each pair reads as index and
            ' value.
            TestFolder.SetLine(WedgeTable, entry(0) - 2, CStr(entry(1)))
        Next
        Dim programm As eshot.programm = ShowMainWindow()
        programm.txtyard.Text = "30"
        ' SW 10 / 15 * 10 + 10 = 16.67, kept as a whole number; AW 10 / 15 * 5 + 10; PW 10 / 20 * 20 + 10.
        Assert.Equal({"17.0 %", "22.0 %", "27.0 %"}, {programm.lblfwsw.Text, programm.lblrosw.Text, programm.lblbusw.Text})
        Assert.Equal({"13.0 %", "16.0 %", "19.0 %"}, {programm.lblfwaw.Text, programm.lblroaw.Text, programm.lblbuaw.Text})
        Assert.Equal({"20.0 %", "22.0 %", "24.0 %"}, {programm.lblfwpw.Text, programm.lblropw.Text, programm.lblbupw.Text})
    End Sub

    <Fact>
    Public Sub HideAndShowFoldTheResults()
        TestFolder.Use()
        Dim programm As eshot.programm = ShowMainWindow()
        ' Hide folds the window from 255 to 94 pixels high and hides the putter table; the same
        ' button then reads Show and restores both.
        Assert.Equal(255, programm.Height)
        programm.butsize.PerformClick()
        Assert.Equal(94, programm.Height)
        Assert.Equal("Show", programm.butsize.Text)
        Assert.False(programm.tableput.Visible)
        programm.butsize.PerformClick()
        Assert.Equal(255, programm.Height)
        Assert.Equal("Hide", programm.butsize.Text)
        Assert.True(programm.tableput.Visible)
    End Sub

    <Fact>
    Public Sub PutterYardsBelowOneAndOutsideTheTable()
        TestFolder.Use()
        TestFolder.SetLine(UserTable, 3, "8")
        TestFolder.SetLine(UserTable, 81, "90")
        Dim programm As eshot.programm = ShowMainWindow()
        programm.txtyard.Text = "0.5"
        ' Only row 1 is set, to 8, and half a yard gives 4, which fits a straight line from 0 up
        ' to the first row.
        Assert.Equal("4.0 %", programm.lblyard1.Text)
        programm.txtyard.Text = "40.5"
        Assert.Equal("0.0 %", programm.lblyard1.Text)
        Assert.Equal("0.0 %", programm.lblyard2.Text)
    End Sub

    <Fact>
    Public Sub NegativeHeightTakesTheNegativeGap()
        TestFolder.Use()
        TestFolder.SetLine(UserTable, 25, "50")
        TestFolder.SetLine(UserTable, 27, "50")
        TestFolder.SetLine("bin/set.ini", 25, "0.5")
        Dim programm As eshot.programm = ShowMainWindow()
        programm.txtyard.Text = "12.5"
        programm.txtheight.Text = "-2"
        Assert.Equal("40.0 %", programm.lblyard2.Text)
        ' Below zero the corrected value is shown as 0.
        programm.txtheight.Text = "-20"
        Assert.Equal("0.0 %", programm.lblyard2.Text)
        Assert.Equal("50.0 %", programm.lblyard1.Text)
    End Sub

    <Fact>
    Public Sub MissingTablesLeaveTheLabelsAsTheyWere()
        TestFolder.Use()
        TestFolder.SetLine(UserTable, 25, "40")
        TestFolder.SetLine(UserTable, 27, "44")
        TestFolder.SetLine(WedgeTable, 3, "20")
        TestFolder.SetLine(WedgeTable, 5, "35")
        Dim programm As eshot.programm = ShowMainWindow()
        programm.txtyard.Text = "12.3"
        Assert.Equal("41.2 %", programm.lblyard1.Text)
        Assert.Equal("6.0 %", programm.lblfwsw.Text)
        ' After the first results are shown, both tables are removed so that the next input cannot
        ' be calculated from them.
        IO.File.Delete(UserTable)
        IO.File.Delete(WedgeTable)
        programm.txtyard.Text = "30"
        Assert.Equal("41.2 %", programm.lblyard1.Text)
        Assert.Equal("6.0 %", programm.lblfwsw.Text)
    End Sub

End Class
