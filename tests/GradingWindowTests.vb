''' <summary>
''' The grading window as a user works it, opened as the example opens it.
''' </summary>
Public Class GradingWindowTests
    ''' <summary>
    ''' Category of the records added below, the same group name the Dollar-Morgan node sits under
    ''' in the tree.
    ''' </summary>
    Private Const Collector As String = "Collector Coins 1850-1964"

    ''' <summary>
    ''' With the shipped data copied in, opening creates the database under bint, starts on the
    ''' obverse side (index 0) and expands the first tree group.
    ''' </summary>
    <Fact>
    Public Sub OpenWindowOpensBothDatabasesOnObverse()
        Dim MainDir As String = NewMainDir()
        Using Grader = Open(MainDir)
            Assert.True(File.Exists(MainDir & "bint\GradeText.dat"))
            Assert.Equal(0, Grader.UOptSide.CheckedIndex)
            Assert.True(Grader.UltraTree1.Nodes(0).Expanded)
        End Using
    End Sub

    ''' <summary>
    ''' A start type of "_rgan" is enough to preselect the dollar-morgan node; its group Nodes(1) is
    ''' expanded, the title names the type and the ag thumbnail UPBG1 is already loaded.
    ''' </summary>
    <Fact>
    Public Sub StartTypePreselectsItsCoinType()
        Dim MainDir As String = NewMainDir()
        AddPicture(MainDir, "binp\odollar-morganag.jpg", 12)
        Using Grader = Open(MainDir, "_rgan")
            Assert.Equal("dollar-morgan", Grader.UltraTree1.ActiveNode.Key)
            Assert.True(Grader.UltraTree1.Nodes(1).Expanded)
            Assert.Equal("Grading Assistant II: Dollar-Morgan", Grader.Text)
            Assert.IsAssignableFrom(Of Image)(Grader.UPBG1.Image)
        End Using
    End Sub

    ''' <summary>
    ''' Picture files are named by side letter o, node key and grade, each written with its own
    ''' width so the width tells which file a thumbnail got: ag (12) goes to UPBG1, ms65 (14) to
    ''' UPBG10, and UPBG2, with no file, gets no picture.
    ''' </summary>
    <Fact>
    Public Sub PickingACoinTypeLoadsItsThumbnails()
        Dim MainDir As String = NewMainDir()
        AddPicture(MainDir, "binp\odollar-morganag.jpg", 12)
        AddPicture(MainDir, "binp\odollar-morganms65.jpg", 14)
        Using Grader = Open(MainDir)
            PickMorgan(Grader)
            Assert.Equal("Grading Assistant II: Dollar-Morgan", Grader.Text)
            Assert.Equal(12, Grader.UPBG1.Image.Width)
            Assert.Equal(14, Grader.UPBG10.Image.Width)
            Assert.Equal("", Grader.UPBG2.Image)
        End Using
    End Sub

    ''' <summary>
    ''' UPBG5 is the vf thumbnail. After clicking it, the left picture is the obverse file (width
    ''' 12); checking Reverse (index 1) reloads the thumbnails from the r file (22) and repeats the
    ''' click, so the left picture becomes 22 too.
    ''' </summary>
    <Fact>
    Public Sub SwitchingSideReloadsReverseAndClicksTheLastThumbnailAgain()
        Dim MainDir As String = NewMainDir()
        AddPicture(MainDir, "binp\odollar-morganvf.jpg", 12)
        AddPicture(MainDir, "binp\rdollar-morganvf.jpg", 22)
        Using Grader = Open(MainDir)
            PickMorgan(Grader)
            ClickOn(Grader.UPBG5)
            Assert.Equal(12, Grader.UPBGalLeft.Image.Width)
            Grader.UOptSide.CheckedIndex = 1
            Assert.Equal(22, Grader.UPBG5.Image.Width)
            Assert.Equal(22, Grader.UPBGalLeft.Image.Width)
        End Using
    End Sub

    ''' <summary>
    ''' The Sheldon records have no category or type and give a grade's own text; the GradeCom
    ''' records compare VF with EF per side. Clicking VF shows VF left (12), EF right (16), three
    ''' tabs, and only the obverse comparison, although the reverse one was added first.
    ''' </summary>
    <Fact>
    Public Sub ClickingAThumbnailShowsBothPicturesTabsAndTexts()
        Dim MainDir As String = NewMainDir()
        AddPicture(MainDir, "binp\odollar-morganvf.jpg", 12)
        AddPicture(MainDir, "binp\odollar-morganef.jpg", 16)
        Using Grader = Open(MainDir)
            ShowAdmin(Grader)
            AddThroughPanel(Grader, "Sheldon", 0, "", "", "VF", "", "Very fine wear.")
            AddThroughPanel(Grader, "Sheldon", 0, "", "", "EF", "", "Extra fine wear.")
            AddThroughPanel(Grader, "GradeCom", 1, Collector, "Dollar-Morgan", "VF", "EF", "Reverse comparison.")
            AddThroughPanel(Grader, "GradeCom", 0, Collector, "Dollar-Morgan", "VF", "EF", "Cheek shows more wear.")
            PickMorgan(Grader)
            ClickOn(Grader.UPBG5)
            Assert.Equal(12, Grader.UPBGalLeft.Image.Width)
            Assert.Equal(16, Grader.UPBGalRight.Image.Width)
            Assert.Equal("Comparison of Grades VF to EF", Grader.UTabGalLeft.Tabs.Item(0).Text)
            Assert.Equal("VF - Very Fine", Grader.UTabGalLeft.Tabs.Item(1).Text)
            Assert.Equal("EF - Extra Fine", Grader.UTabGalLeft.Tabs.Item(2).Text)
            Assert.Equal("Very fine wear.", Grader.ULSelectedGrade.Text)
            Assert.Equal("Extra fine wear.", Grader.ULHigherGrade.Text)
            Assert.Equal("Cheek shows more wear.", Grader.ULCompare.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The toggle shows the panel collapsed; the header button flips Expanded, and a second toggle
    ''' hides the panel again.
    ''' </summary>
    <Fact>
    Public Sub AdminToggleShowsAndHidesThePanelWhoseHeaderExpandsIt()
        Using Grader = Open(NewMainDir())
            ClickOn(Grader.UBAdminToggle)
            Assert.True(Grader.UEGBAdmin.Visible)
            Assert.False(Grader.UEGBAdmin.Expanded)
            ClickHeader(Grader.UEGBAdmin)
            Assert.True(Grader.UEGBAdmin.Expanded)
            ClickHeader(Grader.UEGBAdmin)
            Assert.False(Grader.UEGBAdmin.Expanded)
            ClickOn(Grader.UBAdminToggle)
            Assert.False(Grader.UEGBAdmin.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Adds two Morgan records around one of another type, picks Morgan and lists its records.
    ''' </summary>
    Private Function ListedMorgan(ByVal MainDir As String) As DisplayGrade.DisplayGradeII
        ' Not in a Using block: the calling test owns the window and disposes it.
        Dim Grader = Open(MainDir)
        ShowAdmin(Grader)
        ' The copied data file holds four records, so these three land at positions 4, 5 and 6.
        AddThroughPanel(Grader, "Sheldon", 0, Collector, "Dollar-Morgan", "VF", "", "first")
        AddThroughPanel(Grader, "Sheldon", 0, Collector, "Dollar-Peace", "VF", "", "other")
        AddThroughPanel(Grader, "GradeCom", 1, Collector, "Dollar-Morgan", "VF", "EF", "second")
        PickMorgan(Grader)
        ' Only records of the picked Dollar-Morgan type are listed, so "other" at position 5 is
        ' left out.
        Grader.UBGetRecords.PerformClick()
        Return Grader
    End Function

    ''' <summary>
    ''' Column 8 is the record's position in the file and column 1 the side by name.
    ''' </summary>
    <Fact>
    Public Sub GetRecordsListsTheSelectedTypeWithPositions()
        Using Grader = ListedMorgan(NewMainDir())
            Assert.Equal({"first", "second"}, GridColumn(Grader, 4))
            Assert.Equal({"4", "6"}, GridColumn(Grader, 8))
            Assert.Equal({"Obverse", "Reverse"}, GridColumn(Grader, 1))
        End Using
    End Sub

    ''' <summary>
    ''' Row 1 is "second", a reverse GradeCom record compared with EF. Sorted by text descending the
    ''' rows become second, first, so row 1 then fills the editors from "first": the editors follow
    ''' the row's record, not its original place.
    ''' </summary>
    <Fact>
    Public Sub PickingAListedRowFillsTheEditors()
        Using Grader = ListedMorgan(NewMainDir())
            Grader.UGAdminRows.Rows(1).Selected = True
            Assert.Equal("GradeCom", Trim(Grader.UTERecType.Text))
            Assert.Equal(1, Grader.OptSide.CheckedIndex)
            Assert.Equal("second", Trim(Grader.UTEGradeText.Text))
            Assert.Equal("EF", Trim(Grader.UCEGradeCompare.Text))
            ' A user's click on the text column's header turns the grid's order around.
            Grader.UGAdminRows.Sort(Grader.UGAdminRows.Columns(4), System.ComponentModel.ListSortDirection.Descending)
            Grader.UGAdminRows.Rows(1).Selected = True
            Assert.Equal("first", Trim(Grader.UTEGradeText.Text))
        End Using
    End Sub

    ''' <summary>
    ''' Modify overwrites the picked row's record at position 6 in place; positions 4 and 5 keep
    ''' their texts.
    ''' </summary>
    <Fact>
    Public Sub ModifyChangesTheRowAndItsRecord()
        Dim MainDir As String = NewMainDir()
        Using Grader = ListedMorgan(MainDir)
            Grader.UGAdminRows.Rows(1).Selected = True
            Grader.UTEGradeText.Text = "changed"
            Grader.UBModifyRecord.PerformClick()
            Assert.Equal({"first", "changed"}, GridColumn(Grader, 4))
            Assert.Equal({"", "", "", "", "first", "other", "changed"}, StoredTexts(MainDir))
        End Using
    End Sub

    ''' <summary>
    ''' With no row picked, both buttons leave the grid and the file as they were, even with the
    ''' text editor changed.
    ''' </summary>
    <Fact>
    Public Sub ModifyOrDeleteWithNoRowPickedChangesNothing()
        Dim MainDir As String = NewMainDir()
        Using Grader = ListedMorgan(MainDir)
            Grader.UTEGradeText.Text = "changed"
            Grader.UBModifyRecord.PerformClick()
            Grader.UBDeleteRecord.PerformClick()
            Assert.Equal({"first", "second"}, GridColumn(Grader, 4))
            Assert.Equal({"", "", "", "", "first", "other", "second"}, StoredTexts(MainDir))
        End Using
    End Sub

    ''' <summary>
    ''' Add appends to the file at position 7 and adds a row showing that position after the listed
    ''' ones.
    ''' </summary>
    <Fact>
    Public Sub AddAppendsARowAndARecord()
        Dim MainDir As String = NewMainDir()
        Using Grader = ListedMorgan(MainDir)
            AddThroughPanel(Grader, "Sheldon", 0, Collector, "Dollar-Morgan", "EF", "", "third")
            Assert.Equal({"first", "second", "third"}, GridColumn(Grader, 4))
            Assert.Equal({"4", "6", "7"}, GridColumn(Grader, 8))
            Assert.Equal("third", StoredTexts(MainDir)(7))
        End Using
    End Sub

    ''' <summary>
    ''' Deleting row 0 (position 4) shifts other and second up to 4 and 5, and the remaining row is
    ''' renumbered from 6 to 5; a second Delete removes nothing more.
    ''' </summary>
    <Fact>
    Public Sub DeleteRemovesTheRecordAndRenumbersTheRows()
        Dim MainDir As String = NewMainDir()
        Using Grader = ListedMorgan(MainDir)
            Grader.UGAdminRows.Rows(0).Selected = True
            Grader.UBDeleteRecord.PerformClick()
            Assert.Equal({"second"}, GridColumn(Grader, 4))
            Assert.Equal({"5"}, GridColumn(Grader, 8))
            Assert.Equal({"", "", "", "", "other", "second"}, StoredTexts(MainDir))
            Grader.UBDeleteRecord.PerformClick()
            Assert.Equal({"", "", "", "", "other", "second"}, StoredTexts(MainDir))
        End Using
    End Sub

    ''' <summary>
    ''' Duplicate appends copies of the two listed rows under the type in the editor, at positions 7
    ''' and 8, and the rows then refer to the copies: modifying row 1 changes position 8 while the
    ''' Morgan original at 6 stays "second", as listing Morgan again shows.
    ''' </summary>
    <Fact>
    Public Sub DuplicateAppendsTheListedRowsForTheNewType()
        Dim MainDir As String = NewMainDir()
        Using Grader = ListedMorgan(MainDir)
            Grader.UTETypeDenom.Text = "Dollar-Peace"
            Grader.UBDuplicate.PerformClick()
            Grader.UGAdminRows.Rows(1).Selected = True
            Grader.UTEGradeText.Text = "copy changed"
            Grader.UBModifyRecord.PerformClick()
            Grader.UBGetRecords.PerformClick()
            Assert.Equal({"first", "second"}, GridColumn(Grader, 4))
            Assert.Equal({"Dollar-Morgan", "Dollar-Morgan"}, GridColumn(Grader, 3))
            Assert.Equal({"", "", "", "", "first", "other", "second", "first", "copy changed"}, StoredTexts(MainDir))
            Assert.Equal({"", "", "", "", "Dollar-Morgan", "Dollar-Peace", "Dollar-Morgan", "Dollar-Peace", "Dollar-Peace"}, Stored(MainDir).ConvertAll(Function(Rec) Trim(Rec.GRMainTypeDenomination)))
        End Using
    End Sub

    ''' <summary>
    ''' Text typed into a grid cell is written by Save to that row's record at position 6, and
    ''' listing again reads it back.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesGridEditsBackToTheirRecords()
        Dim MainDir As String = NewMainDir()
        Using Grader = ListedMorgan(MainDir)
            Grader.UGAdminRows.Rows(1).Cells(4).Value = "edited in grid"
            Grader.UBSaveRecords.PerformClick()
            Grader.UBGetRecords.PerformClick()
            Assert.Equal({"first", "edited in grid"}, GridColumn(Grader, 4))
            Assert.Equal({"", "", "", "", "first", "other", "edited in grid"}, StoredTexts(MainDir))
        End Using
    End Sub

    ''' <summary>
    ''' The four shipped records are left out, so the three added ones give three lines; fields are
    ''' tab-separated with the side by name, and the file is read after the window is disposed.
    ''' </summary>
    <Fact>
    Public Sub ExportWritesOneTabSeparatedLinePerRecordFromFourOn()
        Dim MainDir As String = NewMainDir()
        Using Grader = ListedMorgan(MainDir)
            Grader.UBExport.PerformClick()
        End Using
        Assert.Equal({"Sheldon" & vbTab & "Obverse" & vbTab & Collector & vbTab & "Dollar-Morgan" & vbTab & vbTab & "VF" & vbTab & vbTab & "first" & vbTab & vbTab,
                      "Sheldon" & vbTab & "Obverse" & vbTab & Collector & vbTab & "Dollar-Peace" & vbTab & vbTab & "VF" & vbTab & vbTab & "other" & vbTab & vbTab,
                      "GradeCom" & vbTab & "Reverse" & vbTab & Collector & vbTab & "Dollar-Morgan" & vbTab & vbTab & "VF" & vbTab & "EF" & vbTab & "second" & vbTab & vbTab},
                     File.ReadAllLines(MainDir & "CAAllCollectionsFromWindows.csv"))
    End Sub

    ''' <summary>
    ''' Setting StartType to the full key on an open window and calling UpdateTreeSelect selects the
    ''' node, expands its group and sets the title, as opening with a start type does.
    ''' </summary>
    <Fact>
    Public Sub UpdateTreeSelectSelectsTheCoinTypeByKey()
        Using Grader = Open(NewMainDir())
            Grader.StartType = "dollar-morgan"
            Grader.UpdateTreeSelect()
            Assert.Equal("dollar-morgan", Grader.UltraTree1.ActiveNode.Key)
            Assert.True(Grader.UltraTree1.Nodes(1).Expanded)
            Assert.Equal("Grading Assistant II: Dollar-Morgan", Grader.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Close on the shown window raises GraderIsClosing; no Using is needed, since closing a
    ''' modeless form disposes it.
    ''' </summary>
    <Fact>
    Public Sub ClosingRaisesGraderIsClosing()
        Dim Closing As Boolean = False
        Dim Grader = Open(NewMainDir())
        AddHandler Grader.GraderIsClosing, Sub() Closing = True
        Grader.Close()
        Assert.True(Closing)
    End Sub
End Class
