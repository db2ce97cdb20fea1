''' <summary>
''' The rules of the grade-text database that the administration panel rests on.
''' </summary>
Public Class GradeTextTests
    ''' <summary>
    ''' MainDir is set before DB_GradeTextInit so that the database works on that folder; the caller
    ''' owns the returned object.
    ''' </summary>
    Private Shared Function Opened(ByVal MainDir As String) As GradeText.GradeText
        Dim DB As New GradeText.GradeText
        DB.MainDir = MainDir
        DB.DB_GradeTextInit()
        Return DB
    End Function

    ''' <summary>
    ''' Only GRText is filled; the other fields keep their defaults, which read back as a blank
    ''' GRSubType.
    ''' </summary>
    Private Shared Function Rec(ByVal Text As String) As GradeText.GradeText.GradeTextRecord
        Dim Record As GradeText.GradeText.GradeTextRecord
        Record.GRText = Text
        Return Record
    End Function

    ''' <summary>
    ''' NewMainDir(False) leaves out the shipped data file, so the count starts at 0; DBFilePut(1)
    ''' overwrites the second record (positions count from 0) and the count stays 3.
    ''' </summary>
    <Fact>
    Public Sub AppendOverwriteAndReopenKeepEveryPosition()
        Dim MainDir As String = NewMainDir(False)
        Dim DB = Opened(MainDir)
        Assert.Equal(0L, DB.DBInfo.DBNumRecords)
        DB.AddRec(Rec("a"))
        DB.AddRec(Rec("b"))
        DB.AddRec(Rec("c"))
        DB.DBFilePut(1, Rec("B"))
        Assert.Equal(3L, DB.DBInfo.DBNumRecords)
        Assert.Equal({"a", "B", "c"}, StoredTexts(MainDir))
        Assert.Equal("", Stored(MainDir)(0).GRSubType.Trim())
        ' Opening again rereads the folder, so reading c at position 2 shows the appends reached
        ' the file.
        DB.DB_GradeTextInit()
        DB.DBFileGet(2)
        Assert.Equal("c", Trim(DB.GradeTextRec.GRText))
    End Sub

    ''' <summary>
    ''' From a, b, c, d, deleting position 1 shifts c and d up, deleting the new last position 2
    ''' drops d, and the next append lands at position 2.
    ''' </summary>
    <Fact>
    Public Sub DeleteMovesLaterRecordsUpAndShortensTheFile()
        Dim MainDir As String = NewMainDir(False)
        Dim DB = Opened(MainDir)
        For Each Text As String In {"a", "b", "c", "d"}
            DB.AddRec(Rec(Text))
        Next
        DB.DeleteRec(1)
        Assert.Equal({"a", "c", "d"}, StoredTexts(MainDir))
        DB.DeleteRec(2)
        Assert.Equal(2L, DB.DBInfo.DBNumRecords)
        Assert.Equal({"a", "c"}, StoredTexts(MainDir))
        DB.AddRec(Rec("e"))
        Assert.Equal({"a", "c", "e"}, StoredTexts(MainDir))
    End Sub
End Class
