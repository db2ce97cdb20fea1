Imports System.Drawing.Image
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class DisplayGradeII
    Inherits DisplayWin.DisplayWin


    Private Sub DisplayGrade_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            'This is used to load the text for the type of grading selected from the other screen, the type and index and grade are from the previous form
            DBGradeText.MainDir = MainDir      'passing the main directory to the Database class, which requires this to be set before opening the database
            DBGradeText.DB_GradeTextInit()     'just starts the database
            ' The second database reads from the bint subfolder under MainDir.
            NewDBGradeText.MainDir = MainDir + "bint\"      'if subsequent calling form has not yet re-coded new grading text, then get it from the bint directory
            NewDBGradeText.DB_GradeTextInit()     'init the database for the type of money being graded
            UOptSide.Value = 0
            LastSelectedPic = ""
            ' Errors here are shown, and the form still opens even if a database or the tree
            ' cannot be set up.
            UltraTree1.Nodes.Item(0).Expanded = True
        Catch ex As Exception
            errDG.DisplayMsg(1, 1)
        End Try

        'by doing the following code, this should load the grading text from the  previous form, i don't like the way it is passing the variables but still trying to work it out
        Try
            ' An empty StartType means the caller asked for no preselection, and the tree stays as
            ' loaded.
            If MyStartType <> "" Then
                Dim RowIndex As Integer
                Dim CallerType, Category, TypeKey As String
                Dim TypeIndex, CategoryIndex As Short
                For RowIndex = 0 To UDSTypeConversion.Rows.Count - 1
                    CallerType = UDSTypeConversion.Rows(RowIndex).GetCellValue(1)
                    If CallerType = MyStartType Then
                        Category = UDSTypeConversion.Rows(RowIndex).GetCellValue(2)
                        ' Column 1 holds the caller's start type, column 2 its category and
                        ' column 3 the tree node key.
                        TypeKey = LCase(UDSTypeConversion.Rows(RowIndex).GetCellValue(3))
                        Me.Text = Category & ":" & TypeKey
                        For CategoryIndex = 0 To UltraTree1.Nodes.Count - 1
                            For TypeIndex = 0 To UltraTree1.Nodes.Item(CategoryIndex).Nodes.Count - 1
                                If Trim(UCase(UltraTree1.Nodes.Item(CategoryIndex).Nodes.Item(TypeIndex).Key)) = Trim(UCase(TypeKey)) Then
                                    UltraTree1.Nodes.Item(CategoryIndex).Expanded = True
                                    UltraTree1.ActiveNode = UltraTree1.Nodes.Item(CategoryIndex).Nodes.Item(TypeIndex)
                                    UltraTree1.Nodes.Item(CategoryIndex).Nodes.Item(TypeIndex).Selected = True
                                    ' Stops at the first node whose key matches column 3; the
                                    ' match ignores case and surrounding spaces.
                                    Exit Sub
                                End If
                            Next
                        Next
                        ' This is reached only when no tree node matches, so only the first
                        ' matching conversion row is tried.
                        Exit For
                    End If
                Next

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub UltraTree1_AfterSelect(ByVal sender As Object, ByVal e As SelectEventArgs) Handles UltraTree1.AfterSelect

        Try
            ' The key is taken even for a parent node, so clicking a parent still loads the
            ' gallery for that key.
            SelectedCoinPic = UltraTree1.ActiveNode.Key
            ' Parent nodes have blank text, so SelectedType and SelectedCategory keep their
            ' earlier values.
            If Trim(UltraTree1.ActiveNode.Text) = "" Then
                'this is the case where a parent node was clicked, so don't do anything
            Else
                SelectedType = UltraTree1.ActiveNode.Text
                SelectedCategory = UltraTree1.ActiveNode.Parent.Text
            End If
            Me.Text = "Grading Assistant II: " & SelectedType

            UOptSide.Value = 0
            ' The gallery is loaded here even if the side was already 0.
            LoadImages(True, 0)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub UOptSide_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UOptSide.ValueChanged
        Try
            LoadImages(True, UOptSide.Value)
            ' Replays the click on the thumbnail that was last selected, so the comparison panes
            ' show the same grade for the new side. The tag-to-picture pairs here must match the
            ' Tag values of UPBG1 to UPBG10. An empty LastSelectedPic, as set on load, matches no
            ' case.
            Select Case LastSelectedPic
                Case "ag"
                    UPBG1_Click(UPBG1, e)
                Case "gg"
                    UPBG1_Click(UPBG2, e)
                Case "vg"
                    UPBG1_Click(UPBG3, e)
                Case "ff"
                    UPBG1_Click(UPBG4, e)
                Case "vf"
                    UPBG1_Click(UPBG5, e)
                Case "ef"
                    UPBG1_Click(UPBG6, e)
                Case "au"
                    UPBG1_Click(UPBG7, e)
                Case "ms"
                    UPBG1_Click(UPBG8, e)
                Case "ms63"
                    UPBG1_Click(UPBG9, e)
                Case "ms65"
                    UPBG1_Click(UPBG10, e)
            End Select
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' All ten thumbnails share this handler; the sender's Tag decides the grade.
    ''' </summary>
    Private Sub UPBG1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UPBG1.Click, UPBG2.Click, UPBG3.Click, UPBG4.Click, UPBG5.Click, UPBG6.Click, UPBG7.Click, UPBG8.Click, UPBG9.Click, UPBG10.Click
        Dim RightGrade, RightHigherGrade, RightCompareGrade As String
        Dim selTag As String
        Dim selgradetext, maxgradetext As String


        'this is the code to do the copy/paste functions

        Try
            ' Copies the clicked thumbnail to the clipboard. The file load further down then
            ' replaces the left pane image; the one it loaded last time is released here.
            If TypeOf UPBGalLeft.Image Is Image Then UPBGalLeft.Image.Dispose()
            UPBGalLeft.Image = sender.Image
            Clipboard.SetDataObject(UPBGalLeft.Image)
        Catch ex As Exception

        End Try

        ' Recorded before anything else so a side change can replay this selection.
        LastSelectedPic = sender.tag
        selTag = sender.tag

        'based on which picture is selected, will adjust the surrounding labels to reflect the grade being displayed
        Select Case selTag
            ' Each case pairs a grade with the next higher one. RightCompareGrade is that grade's
            ' thumbnail tag and is used as the file suffix for the right pane.
            Case "ag"
                RightGrade = "AG"
                RightHigherGrade = "G"
                RightCompareGrade = "gg"
                selgradetext = "AG - Almost Good"
                maxgradetext = "G - Good"
            Case "gg"
                RightGrade = "G"
                RightHigherGrade = "VG"
                RightCompareGrade = "vg"
                selgradetext = "G - Good"
                maxgradetext = "VG - Very Good"
            Case "vg"
                RightGrade = "VG"
                RightHigherGrade = "F"
                RightCompareGrade = "ff"
                selgradetext = "VG - Very Good"
                maxgradetext = "F - Fine"
            Case "ff"
                RightGrade = "F"
                RightHigherGrade = "VF"
                RightCompareGrade = "vf"
                selgradetext = "F - Fine"
                maxgradetext = "VF - Very Fine"
            Case "vf"
                RightGrade = "VF"
                RightHigherGrade = "EF"
                RightCompareGrade = "ef"
                selgradetext = "VF - Very Fine"
                maxgradetext = "EF - Extra Fine"
            Case "ef"
                RightGrade = "EF"
                RightHigherGrade = "AU"
                RightCompareGrade = "au"
                selgradetext = "EF - Extra Fine"
                maxgradetext = "AU - Almost Uncirculated"
            Case "au"
                RightGrade = "AU"
                RightHigherGrade = "MS60"
                RightCompareGrade = "ms"
                selgradetext = "AU - Almost Uncirculated"
                maxgradetext = "MS60 - Uncirculated"
            Case "ms"
                RightGrade = "MS60"
                RightHigherGrade = "MS63"
                RightCompareGrade = "ms63"
                selgradetext = "MS60 - Uncirculated"
                maxgradetext = "MS63 - Choice Uncirculated"
            Case "ms63"
                RightGrade = "MS63"
                RightHigherGrade = "MS65"
                RightCompareGrade = "ms65"
                selgradetext = "MS63 - Choice Uncirculated"
                maxgradetext = "MS65 - Gem Uncirculated"
            ' MS65 is the top grade, so it has no higher grade to compare with.
            Case "ms65"
                RightGrade = "MS65"
                RightHigherGrade = ""
                RightCompareGrade = ""
                selgradetext = "MS65 - Gem Uncirculated"
                maxgradetext = ""
            Case Else
                RightGrade = ""
                RightHigherGrade = ""
                RightCompareGrade = ""
                maxgradetext = ""
        End Select

        UTabGalLeft.Tabs.Item(1).Text = selgradetext
        UTabGalLeft.Tabs.Item(2).Text = maxgradetext
        ' For example "Comparison of Grades VF to EF" after clicking the "vf" picture.
        UTabGalLeft.Tabs.Item(0).Text = "Comparison of Grades " & RightGrade & " to " & RightHigherGrade


        ' An "xx" tag clears the left pane and skips loading the right pane and the description
        ' text.
        If selTag = "xx" Then
            UPBGalLeft.Image = ""
        Else
            Try
                If UOptSide.Value = 0 Then
                    ' With SelectedCoinPic "x1" and tag "vf" this reads MainDir &
                    ' "binp\ox1vf.jpg"; the reverse side uses "r" instead of "o".
                    If FileExists(MainDir & "binp\o" & SelectedCoinPic & selTag & ".jpg") Then
                        UPBGalLeft.Image = Image.FromFile(MainDir & "binp\o" & SelectedCoinPic & selTag & ".jpg")
                    Else
                        UPBGalLeft.Image = ""
                    End If
                Else
                    If FileExists(MainDir & "binp\r" & SelectedCoinPic & selTag & ".jpg") Then
                        UPBGalLeft.Image = Image.FromFile(MainDir & "binp\r" & SelectedCoinPic & selTag & ".jpg")
                    Else
                        UPBGalLeft.Image = ""
                    End If
                End If
            Catch ex As Exception

                UPBGalLeft.Image = ""
            End Try
            ' Loaded in its own Try so a missing or unreadable comparison picture does not clear
            ' the left pane. The picture loaded last time is released first.
            Try
                If TypeOf UPBGalRight.Image Is Image Then UPBGalRight.Image.Dispose()
                If UOptSide.Value = 0 Then
                    If FileExists(MainDir & "binp\o" & SelectedCoinPic & RightCompareGrade & ".jpg") Then
                        UPBGalRight.Image = Image.FromFile(MainDir & "binp\o" & SelectedCoinPic & RightCompareGrade & ".jpg")
                    Else
                        UPBGalRight.Image = ""
                    End If
                Else
                    If FileExists(MainDir & "binp\r" & SelectedCoinPic & RightCompareGrade & ".jpg") Then
                        UPBGalRight.Image = Image.FromFile(MainDir & "binp\r" & SelectedCoinPic & RightCompareGrade & ".jpg")
                    Else
                        UPBGalRight.Image = ""
                    End If
                End If
            Catch ex As Exception
                UPBGalRight.Image = ""
            End Try
            ' The grade codes passed here are uppercase because the lookup upper-cases the
            ' database grade before comparing.
            Call LoadTabsFromArray(RightGrade, RightHigherGrade)


        End If

    End Sub

    Public Property CASelectedCoinPic() As String
        Get
            Return (SelectedCoinPic)
        End Get
        Set(ByVal Value As String)
            SelectedCoinPic = Value
        End Set

    End Property

    Public Property Caller() As String
        Get
            Return (MyCaller)
        End Get
        Set(ByVal Value As String)
            MyCaller = Value
        End Set
    End Property

    Public Property ImageMax() As Integer
        Get
            Return (MyImageMax)
        End Get
        Set(ByVal Value As Integer)
            MyImageMax = Value
        End Set
    End Property
    Public Property ImageIndex() As Integer
        Get
            Return (MyImageIndex)
        End Get
        Set(ByVal Value As Integer)
            MyImageIndex = Value
        End Set
    End Property
    ''' <summary>
    ''' Read only in DisplayGrade_Load, so it must be set before the form loads to take effect.
    ''' </summary>
    Public Property StartType() As String
        Get
            Return (MyStartType)
        End Get
        Set(ByVal Value As String)
            MyStartType = Value
        End Set
    End Property
    Public Property StartGrade() As String
        Get
            Return (MyStartGrade)
        End Get
        Set(ByVal Value As String)
            MyStartGrade = Value
        End Set
    End Property
    Public Property FontSize() As Short
        Get
            Return (MyFontSize)
        End Get
        Set(ByVal Value As Short)
            MyFontSize = Value
        End Set
    End Property
    Public Property FontColor() As System.Drawing.Color
        Get
            Return (MyFontColor)
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyFontColor = Value
        End Set

    End Property

    ''' <summary>
    ''' The picture for slot n comes from GradeSuffix(n - 1), so that order must match the tag order
    ''' used in UPBG1_Click.
    ''' </summary>
    Private Sub LoadImages(ByVal IsObverse As Boolean, ByVal nReverse As Short)
        'this is a routine to load up all the images, based on type of coin that is selected in the treeview
        'based on what is selected, will go out and get the images and show them in the gallery

        Dim GalleryImageLocation As String

        GalleryImageLocation = Trim(MainDir) & "binp\"

        ' 0 selects the obverse files ("o" prefix); any other value selects the reverse ("r").
        If nReverse = 0 Then
            GalleryImageLocation = GalleryImageLocation & "o"
        Else
            GalleryImageLocation = GalleryImageLocation & "r"
        End If

        Try

            ' Each slot has its own Try so one missing or corrupt file blanks only that picture.
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(0) & ".jpg") Then
                UPBG1.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(0) & ".jpg")
            Else
                UPBG1.Image = ""
            End If
        Catch ex As Exception
            UPBG1.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(1) & ".jpg") Then
                UPBG2.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(1) & ".jpg")
            Else
                UPBG2.Image = ""
            End If
        Catch ex As Exception

            UPBG2.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(2) & ".jpg") Then
                UPBG3.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(2) & ".jpg")
            Else
                UPBG3.Image = ""
            End If
        Catch ex As Exception

            UPBG3.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(3) & ".jpg") Then
                UPBG4.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(3) & ".jpg")
            Else
                UPBG4.Image = ""
            End If
        Catch ex As Exception

            UPBG4.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(4) & ".jpg") Then
                UPBG5.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(4) & ".jpg")
            Else
                UPBG5.Image = ""
            End If
        Catch ex As Exception

            UPBG5.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(5) & ".jpg") Then
                UPBG6.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(5) & ".jpg")
            Else
                UPBG6.Image = ""
            End If
        Catch ex As Exception

            UPBG6.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(6) & ".jpg") Then
                UPBG7.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(6) & ".jpg")
            Else
                UPBG7.Image = ""
            End If
        Catch ex As Exception

            UPBG7.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(7) & ".jpg") Then
                UPBG8.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(7) & ".jpg")
            Else
                UPBG8.Image = ""
            End If
        Catch ex As Exception

            UPBG8.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(8) & ".jpg") Then
                UPBG9.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(8) & ".jpg")
            Else
                UPBG9.Image = ""
            End If
        Catch ex As Exception

            UPBG9.Image = ""
        End Try
        Try
            If FileExists(GalleryImageLocation & SelectedCoinPic & GradeSuffix(9) & ".jpg") Then
                UPBG10.Image = Image.FromFile(GalleryImageLocation & SelectedCoinPic & GradeSuffix(9) & ".jpg")
            Else
                UPBG10.Image = ""
            End If
        Catch ex As Exception

            UPBG10.Image = ""
        End Try
    End Sub

    Private Sub DisplayGrade_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        'this is the routine that adjusts the controls in the gallery when the screen is resized, 
        Try
            ' Any error while aligning shows a message instead of stopping the resize.
            Call ReAlignGallery()

        Catch ex As Exception
            errDG.DisplayMsg(2, 1)

        End Try
    End Sub

    Private Sub ReAlignGallery()
        'this is here just in case the layout needs to be modified in terms of placement of objects in the gallery
        'right now don't have anything here, so just returns
    End Sub

    Private Sub LoadTabs()
        Dim FileNum As Short
        Dim recnum As Long
        Dim TextRecNum As Long

        'this is just a temporary routine to load up the tabs
        Try
            FileNum = 28
            FileOpen(FileNum, Trim(MainDir) & "PrintGrades.txt", OpenMode.Output, OpenAccess.Default)
            ' Records come in blocks of 30 starting at record 3: the header holds GRSubType
            ' "Parent: Child" and its GRText, followed by 29 text records. With recnum 3, records
            ' 4 to 32 fill GradingText(1) to (29), and the next header is record 33.
            For recnum = 3 To DBGradeText.DBInfo.DBNumRecords - 1 Step 30
                DBGradeText.DBFileGet(recnum)
                DBGraRecord = DBGradeText.GradeTextRec
                If Trim(DBGraRecord.GRSubType) = Trim(UltraTree1.ActiveNode.Parent.Text) & ": " & Trim(UltraTree1.ActiveNode.Text) Then
                    ReDim GradingText(29)
                    GradingText(0) = Trim(DBGraRecord.GRText)
                    For TextRecNum = recnum + 1 To recnum + 29
                        DBGradeText.DBFileGet(TextRecNum)
                        DBGraRecord = DBGradeText.GradeTextRec
                        GradingText(TextRecNum - recnum) = Trim(DBGraRecord.GRText)
                    Next
                    For TextRecNum = recnum + 29 To recnum + 1 Step -1
                        DBGradeText.DBFileGet(TextRecNum)
                        DBGraRecord = DBGradeText.GradeTextRec
                        GradingText(TextRecNum - recnum) = Trim(DBGraRecord.GRText)
                        If Trim(DBGraRecord.GRText) <> "-" Then
                            ' Entries whose text is "-" are left out of PrintGrades.txt.
                            Print(FileNum, GradeNames(CInt(Val(DBGraRecord.GRGrade))) & vbCrLf & Trim(DBGraRecord.GRText) & vbCrLf)
                        End If
                    Next
                    ' Only the first block whose subtype matches the selected node is used.
                    Exit For
                End If
            Next


            FileClose(FileNum)

        Catch ex As Exception
            ' Closes the file on failure too, so number 28 is free for the next call.
            FileClose(FileNum)

        End Try

    End Sub

    Private Sub LoadTabsFromArray(ByVal firstGrade As String, ByVal secondGrade As String)
        Dim RecNum As Long, MatchCount As Integer, Side As String
        Try
            MatchCount = 0
            ' Labels are cleared first so a grade with no record shows blank instead of the
            ' previous text.
            ULSelectedGrade.Text = ""
            ULHigherGrade.Text = ""
            ULCompare.Text = ""
            If UOptSide.Value = 0 Then
                Side = "Obverse"
            Else
                Side = "Reverse"
            End If
            ' The scan starts at record 4; records before that are not read here.
            For RecNum = 4 To DBGradeText.DBInfo.DBNumRecords - 1
                DBGradeText.DBFileGet(RecNum)
                DBGraRecord = DBGradeText.GradeTextRec
                If Trim(DBGraRecord.GRRecordType) = "Sheldon" And UCase(Trim(DBGraRecord.GRGrade)) = firstGrade Then
                    ULSelectedGrade.Text = Trim(DBGraRecord.GRText)
                    MatchCount = MatchCount + 1
                End If
                If Trim(DBGraRecord.GRRecordType) = "Sheldon" And UCase(Trim(DBGraRecord.GRGrade)) = secondGrade Then
                    ULHigherGrade.Text = Trim(DBGraRecord.GRText)
                    MatchCount = MatchCount + 1
                End If
                ' Sheldon records above are matched for any coin type, but GradeCom records must
                ' also match the selected category, type and side. MatchCount counts matches, not
                ' distinct labels, so duplicate records can end the scan early, and a later match
                ' overwrites an earlier label's text.
                If Trim(DBGraRecord.GRCategory) = SelectedCategory And Trim(DBGraRecord.GRMainTypeDenomination) = SelectedType And Side = Trim(DBGraRecord.GRSide) Then
                    If Trim(DBGraRecord.GRRecordType) = "GradeCom" And UCase(Trim(DBGraRecord.GRGrade)) = firstGrade And UCase(Trim(DBGraRecord.GRGradeCompare)) = secondGrade Then
                        ULCompare.Text = Trim(DBGraRecord.GRText)
                        MatchCount = MatchCount + 1
                    End If
                    If MatchCount >= 3 Then Exit For

                End If
            Next
            SelectedAdminRow = -1
        Catch ex As Exception

        End Try
    End Sub
    Private Sub UBAdminToggle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UBAdminToggle.Click

        If UEGBAdmin.Visible Then
            UEGBAdmin.Visible = False
        Else
            UEGBAdmin.Visible = True
        End If
    End Sub

    Private Sub UOptGradeAdmin_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
