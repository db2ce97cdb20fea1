''' <summary>
''' Opens the real grading window as the example does, on a data folder made for one test.
''' </summary>
Friend Module TestWindow
    ''' <summary>
    ''' A new data folder, ending in its separator, holding a copy of the shipped data/GradeText.dat.
    ''' </summary>
    Friend Function NewMainDir(Optional ByVal WithData As Boolean = True) As String
        Dim MainDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(MainDir)
        If WithData Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GradeText.dat"), MainDir & "GradeText.dat")
        Return MainDir
    End Function

    Friend Function Open(ByVal MainDir As String, Optional ByVal StartType As String = "") As DisplayGrade.DisplayGradeII
        Dim Grader As New DisplayGrade.DisplayGradeII
        Grader.MainDir = MainDir
        Grader.StartType = StartType
        Grader.Show()
        Application.DoEvents()
        Return Grader
    End Function

    ''' <summary>
    ''' Writes a picture Width pixels wide under the name the window builds, e.g. "binp\odollar-morganvf.jpg".
    ''' </summary>
    Friend Sub AddPicture(ByVal MainDir As String, ByVal Name As String, ByVal Width As Integer)
        Using Picture As New Bitmap(Width, 10)
            Picture.Save(MainDir & Name, Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>
    ''' A user's click on a control that has no PerformClick, or that the designer hides.
    ''' </summary>
    Friend Sub ClickOn(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Picks Collector Coins 1850-1964 / Dollar-Morgan in the tree as a user would.
    ''' </summary>
    Friend Sub PickMorgan(ByVal Grader As DisplayGrade.DisplayGradeII)
        Grader.UltraTree1.ActiveNode = Grader.UltraTree1.Nodes(1).Nodes(24)
        Grader.UltraTree1.Nodes(1).Nodes(24).Selected = True
    End Sub

    ''' <summary>
    ''' A user's click on the header of an expandable group box.
    ''' </summary>
    Friend Sub ClickHeader(ByVal Group As Control)
        Group.Controls.OfType(Of Button)().First().PerformClick()
    End Sub

    Friend Sub ShowAdmin(ByVal Grader As DisplayGrade.DisplayGradeII)
        ClickOn(Grader.UBAdminToggle)
        ClickHeader(Grader.UEGBAdmin)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Fills the administration editors and presses Add Record.
    ''' </summary>
    Friend Sub AddThroughPanel(ByVal Grader As DisplayGrade.DisplayGradeII, ByVal RecType As String, ByVal Side As Integer, ByVal Category As String, ByVal TypeDenom As String, ByVal Grade As String, ByVal GradeCompare As String, ByVal Text As String)
        Grader.UTERecType.Text = RecType
        Grader.OptSide.CheckedIndex = Side
        Grader.UTECategory.Text = Category
        Grader.UTETypeDenom.Text = TypeDenom
        Grader.UCEGrade.Text = Grade
        Grader.UCEGradeCompare.Text = GradeCompare
        Grader.UTEGradeText.Text = Text
        Grader.UTEFileName.Text = ""
        Grader.UBAddRecord.PerformClick()
    End Sub

    ''' <summary>
    ''' The stored records, read by a new database object on the folder.
    ''' </summary>
    Friend Function Stored(ByVal MainDir As String) As List(Of GradeText.GradeText.GradeTextRecord)
        Dim DB As New GradeText.GradeText
        Dim Records As New List(Of GradeText.GradeText.GradeTextRecord)
        DB.MainDir = MainDir
        DB.DB_GradeTextInit()
        For RecNum As Long = 0 To DB.DBInfo.DBNumRecords - 1
            DB.DBFileGet(RecNum)
            Records.Add(DB.GradeTextRec)
        Next
        Return Records
    End Function

    Friend Function StoredTexts(ByVal MainDir As String) As List(Of String)
        Return Stored(MainDir).ConvertAll(Function(Rec) Trim(Rec.GRText))
    End Function

    ''' <summary>
    ''' One column of the listed records, each value trimmed.
    ''' </summary>
    Friend Function GridColumn(ByVal Grader As DisplayGrade.DisplayGradeII, ByVal Column As Integer) As List(Of String)
        Dim Values As New List(Of String)
        For Index As Integer = 0 To Grader.UDSGradeInfo.Rows.Count - 1
            Values.Add(Trim(CStr(Grader.UDSGradeInfo.Rows(Index).GetCellValue(Column))))
        Next
        Return Values
    End Function
End Module
