Namespace Global.GradeText
    ''' <summary>
    ''' The grade-text database: a Visual Basic random-access file of fixed-length records in the
    ''' folder MainDir. Positions are 0-based; the file's record n + 1 holds position n.
    ''' </summary>
    Public Class GradeText
        Public Structure GradeTextRecord
            <VBFixedString(20)> Public GRRecordType As String
            <VBFixedString(10)> Public GRSide As String
            <VBFixedString(50)> Public GRCategory As String
            <VBFixedString(50)> Public GRMainTypeDenomination As String
            <VBFixedString(100)> Public GRSubType As String
            <VBFixedString(10)> Public GRGrade As String
            <VBFixedString(10)> Public GRGradeCompare As String
            <VBFixedString(2000)> Public GRText As String
            <VBFixedString(100)> Public GRFileName As String
            <VBFixedString(50)> Public GRExtra As String
        End Structure

        Public Structure DBInformation
            Public DBNumRecords As Long
        End Structure

        Private Const FileName As String = "GradeText.dat"

        Public MainDir As String
        Public DBInfo As DBInformation
        Public GradeTextRec As GradeTextRecord
        Private FileNum As Integer

        ''' <summary>
        ''' Opens MainDir's grade-text file, creating it when absent; a second call reopens it.
        ''' </summary>
        Public Sub DB_GradeTextInit()
            If FileNum <> 0 Then FileClose(FileNum)
            FileNum = FreeFile()
            FileOpen(FileNum, MainDir & FileName, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(GradeTextRec))
            DBInfo.DBNumRecords = LOF(FileNum) \ Len(GradeTextRec)
        End Sub

        Public Sub DBFileGet(ByVal RecNum As Long)
            FileGet(FileNum, GradeTextRec, RecNum + 1)
        End Sub

        Public Sub DBFilePut(ByVal RecNum As Long, ByVal Rec As GradeTextRecord)
            FilePut(FileNum, Blanked(Rec), RecNum + 1)
        End Sub

        Public Sub AddRec(ByVal Rec As GradeTextRecord)
            DBFilePut(DBInfo.DBNumRecords, Rec)
            DBInfo.DBNumRecords = DBInfo.DBNumRecords + 1
        End Sub

        ''' <summary>
        ''' Removes position RecNum: the later records move up one and the file ends one record
        ''' sooner.
        ''' </summary>
        Public Sub DeleteRec(ByVal RecNum As Long)
            Dim Index As Long
            For Index = RecNum + 1 To DBInfo.DBNumRecords - 1
                DBFileGet(Index)
                DBFilePut(Index - 1, GradeTextRec)
            Next Index
            FileClose(FileNum)
            FileNum = 0
            Using DBFile As New System.IO.FileStream(MainDir & FileName, System.IO.FileMode.Open)
                DBFile.SetLength((DBInfo.DBNumRecords - 1) * Len(GradeTextRec))
            End Using
            DB_GradeTextInit()
        End Sub

        ''' <summary>
        ''' Mono's FilePut writes an empty or unassigned field as NUL characters, which Trim keeps; a
        ''' single blank is padded with spaces instead.
        ''' </summary>
        Private Shared Function Blanked(ByVal Rec As GradeTextRecord) As GradeTextRecord
            ' Held as ValueType, since Visual Basic would copy a structure held as Object on each call.
            Dim Boxed As ValueType = Rec
            For Each Field As System.Reflection.FieldInfo In GetType(GradeTextRecord).GetFields()
                If Field.GetValue(Boxed) = "" Then Field.SetValue(Boxed, " ")
            Next
            Return CType(Boxed, GradeTextRecord)
        End Function
    End Class
End Namespace
