' Lets an administrator list, edit, add, copy and delete grade-text records in DBGradeText through
' the grid source UDSGradeInfo, and fill a thirty-entry grade table in NewDBGradeText. Each grid
' row stores the record number it was read from in column 8, and every write-back handler uses
' that number. SelectedAdminRow links the handlers: row selection sets it, modify and delete read
' it, and listing or deleting resets it to -1. The shared DBGraRecord is filled field by field
' before each AddRec or DBFilePut. Other handlers select a tree node from MyStartType, raise
' GraderIsClosing when the form closes, and export every record to a tab-separated file.
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.Office.Interop
Imports System.Object
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop.Word
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Partial Public Class DisplayGradeII
    Inherits DisplayWin.DisplayWin

    'Users
    'Text
    Private Sub UBAddToNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Appends thirty records, one per GradingText slot, each tagged with the category box as
        ' its subtype and with its slot index as its grade, so slot 5 becomes a record with
        ' GRGrade 5.
        Dim Index As Short

        For Index = 0 To 29
            ' DBGraRecord is shared and reused, so every field this record needs is set again on
            ' each pass, with GRExtra cleared explicitly.
            DBGraRecord.GRSubType = UTECategory.Text
            DBGraRecord.GRText = GradingText(Index)
            DBGraRecord.GRGrade = Index
            DBGraRecord.GRExtra = ""
            NewDBGradeText.AddRec(DBGraRecord)
        Next Index
    End Sub
    Private Sub UBReadNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Index As Long

        ' GradingText gets 30 slots, 0 to 29, to match the thirty positions read below.
        ReDim GradingText(29)
        For Index = 0 To 29
            GradingText(Index) = "-"
        Next Index

        ' Positions 0 to 29 hold one grade text each.
        For Index = 0 To 29
            NewDBGradeText.DBFileGet(Index)
            DBGraRecord = NewDBGradeText.GradeTextRec
            GradingText(Index) = Trim(DBGraRecord.GRText)
        Next Index
        ' The category shown is taken from the last record read, position 29.
        UTECategory.Text = Trim(DBGraRecord.GRSubType)
    End Sub
    Private Sub UBModText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub UBModifyNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Index As Long
        ' Unlike UBAddToNew, this overwrites positions 0 to 29 in place with DBFilePut instead of
        ' appending. GRExtra is not set, so it keeps whatever DBGraRecord last held.
        DBGraRecord.GRSubType = Trim(UTECategory.Text)
        For Index = 0 To 29
            DBGraRecord.GRSubType = Trim(UTECategory.Text)
            DBGraRecord.GRText = GradingText(Index)
            DBGraRecord.GRGrade = Index
            NewDBGradeText.DBFilePut(Index, DBGraRecord)
        Next
        UTECategory.Text = Trim(DBGraRecord.GRSubType)

    End Sub
    ''' <summary>
    ''' Lists the records whose trimmed category and type equal the current selection. Column 8
    ''' keeps each record's number for the save, modify and delete handlers.
    ''' </summary>
    Private Sub UBGetRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UBGetRecords.Click
        Dim RecNum As Long

        UDSGradeInfo.Rows.Clear()
        ' The boxes are filled before the default below, so an empty selection shows empty boxes
        ' while the filter uses "All".
        UTECategory.Text = SelectedCategory
        UTETypeDenom.Text = SelectedType

        ' With no category chosen, only records whose stored category and type are literally "All"
        ' match.
        If SelectedCategory = "" Then
            SelectedCategory = "All"
            SelectedType = "All"
        End If

        ' Records 0 to 3 are never listed. With DBNumRecords = 10, records 4 through 9 are read.
        For RecNum = 4 To DBGradeText.DBInfo.DBNumRecords - 1
            DBGradeText.DBFileGet(RecNum)

            DBGraRecord = DBGradeText.GradeTextRec

            If Trim(DBGraRecord.GRCategory) = SelectedCategory And Trim(DBGraRecord.GRMainTypeDenomination) = SelectedType Then

                UDSGradeInfo.Rows.Add()

                ' Columns 0 to 8 follow a fixed order: type, side, category, type/denomination,
                ' text, grade, compare, file name, record number. SelectRow, save, modify and
                ' duplicate use the same order.
                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(0, DBGraRecord.GRRecordType)

                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(1, DBGraRecord.GRSide)
                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(2, DBGraRecord.GRCategory)
                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(3, DBGraRecord.GRMainTypeDenomination)
                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(4, DBGraRecord.GRText)
                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(5, DBGraRecord.GRGrade)
                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(6, DBGraRecord.GRGradeCompare)
                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(7, DBGraRecord.GRFileName)
                UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(8, RecNum)
            End If

        Next RecNum

        ' Old row indexes do not refer to the new list, so the selection is cleared.
        SelectedAdminRow = -1

    End Sub
    ''' <summary>
    ''' Sets single-row selection, makes a cell click select its row, and clears any sort. Any
    ''' exception here is swallowed.
    ''' </summary>
    Private Sub UGAdminRows_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        Try
            e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            Me.UGAdminRows.DisplayLayout.Bands(0).ResetSortedColumns()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub UGAdminRows_SelectRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles UGAdminRows.AfterSelectChange

        ' ListIndex is the row's position in UDSGradeInfo, whatever the grid's sort order; modify
        ' and delete use it later.
        SelectedAdminRow = UGAdminRows.ActiveRow.ListIndex

        ' The editors are loaded from the grid source by ListIndex, so they show the data row even
        ' when the grid is sorted.
        UTERecType.Text = UDSGradeInfo.Rows(UGAdminRows.ActiveRow.ListIndex).GetCellValue(0)

        ' Any side other than "Reverse", including an empty one, selects the first option
        ' (Obverse).
        If Trim(UDSGradeInfo.Rows(UGAdminRows.ActiveRow.ListIndex).GetCellValue(1)) = "Reverse" Then
            OptSide.CheckedIndex = 1
        Else
            OptSide.CheckedIndex = 0
        End If
        UTECategory.Text = UDSGradeInfo.Rows(UGAdminRows.ActiveRow.ListIndex).GetCellValue(2)
        UTETypeDenom.Text = UDSGradeInfo.Rows(UGAdminRows.ActiveRow.ListIndex).GetCellValue(3)
        UTEGradeText.Text = UDSGradeInfo.Rows(UGAdminRows.ActiveRow.ListIndex).GetCellValue(4)
        UCEGrade.Text = UDSGradeInfo.Rows(UGAdminRows.ActiveRow.ListIndex).GetCellValue(5)
        UCEGradeCompare.Text = UDSGradeInfo.Rows(UGAdminRows.ActiveRow.ListIndex).GetCellValue(6)
        UTEFileName.Text = UDSGradeInfo.Rows(UGAdminRows.ActiveRow.ListIndex).GetCellValue(7)

    End Sub
    Private Sub UBSaveRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UBSaveRecords.Click

        Dim RowIndex As Long
        Dim RecNum As Long

        ' Each listed row, as edited in the grid, is written back to the record its column 8 names.
        For RowIndex = 0 To UDSGradeInfo.Rows.Count - 1

            ' No range check is made here. Every row is written, edited or not.
            RecNum = UDSGradeInfo.Rows(RowIndex).GetCellValue(8)

            DBGraRecord.GRRecordType = UDSGradeInfo.Rows(RowIndex).GetCellValue(0)
            DBGraRecord.GRSide = UDSGradeInfo.Rows(RowIndex).GetCellValue(1)
            DBGraRecord.GRCategory = UDSGradeInfo.Rows(RowIndex).GetCellValue(2)
            DBGraRecord.GRMainTypeDenomination = UDSGradeInfo.Rows(RowIndex).GetCellValue(3)
            DBGraRecord.GRText = UDSGradeInfo.Rows(RowIndex).GetCellValue(4)
            DBGraRecord.GRGrade = UDSGradeInfo.Rows(RowIndex).GetCellValue(5)
            DBGraRecord.GRGradeCompare = UDSGradeInfo.Rows(RowIndex).GetCellValue(6)
            DBGraRecord.GRFileName = UDSGradeInfo.Rows(RowIndex).GetCellValue(7)
            DBGradeText.DBFilePut(RecNum, DBGraRecord)

        Next RowIndex
    End Sub
    Private Sub UBModifyRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UBModifyRecord.Click

        Dim RecNum As Long   '<---- This will give the same position in the DB as in the admin result grid

        ' The side is stored as the same two strings that SelectRow tests for, so a modified row
        ' reads back correctly.
        If SelectedAdminRow >= 0 Then

            '1) Update grid cell values before updating DB record
            UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(0, UTERecType.Text)
            If OptSide.CheckedIndex = 1 Then
                UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(1, "Reverse")
            Else
                UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(1, "Obverse")
            End If

            UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(2, UTECategory.Text)
            UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(3, UTETypeDenom.Text)
            UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(4, UTEGradeText.Text)
            UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(5, UCEGrade.Text)
            UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(6, UCEGradeCompare.Text)
            UDSGradeInfo.Rows(SelectedAdminRow).SetCellValue(7, UTEFileName.Text)

        End If

        ' Without a selected row there is no record number to write.
        If SelectedAdminRow < 0 Then Exit Sub

        '2) Put DB record as updated by grid cell values
        RecNum = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(8)

        DBGraRecord.GRRecordType = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(0)
        DBGraRecord.GRSide = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(1)
        DBGraRecord.GRCategory = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(2)
        DBGraRecord.GRMainTypeDenomination = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(3)
        DBGraRecord.GRText = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(4)
        DBGraRecord.GRGrade = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(5)
        DBGraRecord.GRGradeCompare = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(6)
        DBGraRecord.GRFileName = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(7)
        DBGradeText.DBFilePut(RecNum, DBGraRecord)

    End Sub
    Private Sub UBDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UBDuplicate.Click

        Dim RowIndex As Long

        ' Every listed row is rewritten to the current category and type and then appended as a
        ' new record. Column 8 then holds the position of the new record, so a later modify or
        ' delete on these rows acts on the copy.
        For RowIndex = 0 To UDSGradeInfo.Rows.Count - 1

            UDSGradeInfo.Rows(RowIndex).SetCellValue(2, UTECategory.Text)
            UDSGradeInfo.Rows(RowIndex).SetCellValue(3, UTETypeDenom.Text)
            ' The count is read before each AddRec. For example, with 20 records and two listed
            ' rows, the first row stores 20, and the second stores 21 if AddRec raised the count.
            UDSGradeInfo.Rows(RowIndex).SetCellValue(8, DBGradeText.DBInfo.DBNumRecords)

            DBGraRecord.GRRecordType = UDSGradeInfo.Rows(RowIndex).GetCellValue(0)
            DBGraRecord.GRSide = UDSGradeInfo.Rows(RowIndex).GetCellValue(1)
            DBGraRecord.GRCategory = UDSGradeInfo.Rows(RowIndex).GetCellValue(2)
            DBGraRecord.GRMainTypeDenomination = UDSGradeInfo.Rows(RowIndex).GetCellValue(3)
            DBGraRecord.GRText = UDSGradeInfo.Rows(RowIndex).GetCellValue(4)
            DBGraRecord.GRGrade = UDSGradeInfo.Rows(RowIndex).GetCellValue(5)
            DBGraRecord.GRGradeCompare = UDSGradeInfo.Rows(RowIndex).GetCellValue(6)
            DBGraRecord.GRFileName = UDSGradeInfo.Rows(RowIndex).GetCellValue(7)
            DBGradeText.AddRec(DBGraRecord)

        Next RowIndex
    End Sub
    Private Sub UBAddRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UBAddRecord.Click

        Dim RecNum As Long '<---- This will give the next position in the DB 

        ' The new grid row is filled from the editors in the same column order that UBGetRecords
        ' uses.
        UDSGradeInfo.Rows.Add()
        UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(0, UTERecType.Text)

        If OptSide.CheckedIndex = 1 Then
            UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(1, "Reverse")
        Else
            UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(1, "Obverse")
        End If

        UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(2, UTECategory.Text)
        UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(3, UTETypeDenom.Text)
        UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(4, UTEGradeText.Text)
        UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(5, UCEGrade.Text)
        UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(6, UCEGradeCompare.Text)
        UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(7, UTEFileName.Text)

        ' The number is read before AddRec, so it is the count as it stood before the append.
        RecNum = DBGradeText.DBInfo.DBNumRecords
        UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).SetCellValue(8, RecNum)

        ' The record is built from the grid row just filled, so the grid and the file get
        ' identical values.
        DBGraRecord.GRRecordType = UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).GetCellValue(0)
        DBGraRecord.GRSide = UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).GetCellValue(1)
        DBGraRecord.GRCategory = UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).GetCellValue(2)
        DBGraRecord.GRMainTypeDenomination = UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).GetCellValue(3)
        DBGraRecord.GRText = UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).GetCellValue(4)
        DBGraRecord.GRGrade = UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).GetCellValue(5)
        DBGraRecord.GRGradeCompare = UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).GetCellValue(6)
        DBGraRecord.GRFileName = UDSGradeInfo.Rows(UDSGradeInfo.Rows.Count - 1).GetCellValue(7)
        DBGradeText.AddRec(DBGraRecord)

    End Sub
    Private Sub UBDeleteRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UBDeleteRecord.Click
        Dim RecNum As Long
        Dim Index As Long

        If SelectedAdminRow >= 0 Then

            RecNum = UDSGradeInfo.Rows(SelectedAdminRow).GetCellValue(8)

            ' Only record numbers from 3 up to the last existing record are deleted. Anything
            ' outside that range leaves both the file and the grid unchanged.
            If RecNum >= 3 And RecNum < DBGradeText.DBInfo.DBNumRecords Then

                DBGradeText.DeleteRec(RecNum)
                ' SelectedAdminRow is a position in UDSGradeInfo, so the matching data row is
                ' removed, and the stale index is then cleared so modify and delete cannot reuse
                ' it.
                UDSGradeInfo.Rows.RemoveAt(SelectedAdminRow)
                SelectedAdminRow = -1

                'Change record # in grid in case of sort
                For Index = 0 To UDSGradeInfo.Rows.Count - 1
                    ' Record numbers above the deleted one drop by one. Deleting record 7 turns a
                    ' row holding 9 into 8, while a row holding 5 is untouched.
                    If UDSGradeInfo.Rows(Index).GetCellValue(8) > RecNum Then
                        UDSGradeInfo.Rows(Index).SetCellValue(8, UDSGradeInfo.Rows(Index).GetCellValue(8) - 1)
                    End If
                Next Index
            End If

        End If

    End Sub
    'Events
    Public Sub UpdateTreeSelect()

        Dim t As Short
        Dim i As Short

        ' Any exception is swallowed, leaving the tree in whatever state it reached.
        Try

            ' The coin types are the children of each root (a category). Keys are compared trimmed
            ' and case-insensitive, and the first match wins.
            If MyStartType <> "" Then
                ' The caption is set even when no node matches.
                Me.Text = MyStartType
                For t = 0 To Me.UltraTree1.Nodes.Count - 1
                    For i = 0 To Me.UltraTree1.Nodes(t).Nodes.Count - 1

                        If Trim(UCase(Me.UltraTree1.Nodes(t).Nodes(i).Key)) = Trim(UCase(MyStartType)) Then
                            Me.UltraTree1.Nodes(t).Expanded = True

                            UltraTree1.ActiveNode = UltraTree1.Nodes(t).Nodes(i)
                            UltraTree1.Nodes(t).Nodes(i).Selected = True
                            ' Only the first match is selected and its category expanded, and the
                            ' search then ends.
                            Exit Sub
                        End If
                    Next i
                Next t
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub DisplayGrade_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' GraderIsClosing is raised on every FormClosing event, before the form has finished
        ' closing.
        RaiseEvent GraderIsClosing()
    End Sub

    Private Sub UBExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UBExport.Click
        Dim ioFile As StreamWriter
        Dim Index As Long
        Dim RecString As String
        ' The second argument, False, makes the writer overwrite any existing file of that name in
        ' MainDir.
        ioFile = My.Computer.FileSystem.OpenTextFileWriter(MainDir & "CAAllCollectionsFromWindows.csv", False)

        ' DBGradeText is pointed at MainDir and reinitialised before reading, so the export reads
        ' from the same folder it writes to.
        DBGradeText.MainDir = MainDir
        DBGradeText.DB_GradeTextInit()

        ' As in the listing, records 0 to 3 are skipped.
        For Index = 4 To DBGradeText.DBInfo.DBNumRecords - 1
            DBGradeText.DBFileGet(Index)

            DBGraRecord = DBGradeText.GradeTextRec

            RecString = ""

            ' Each line holds nine trimmed fields, each followed by a tab, so every line ends with
            ' a tab. Unlike the grid, it includes GRSubType and puts GRText after the compare
            ' grade.
            RecString = RecString & Trim(DBGraRecord.GRRecordType) & vbTab
            RecString = RecString & Trim(DBGraRecord.GRSide) & vbTab
            RecString = RecString & Trim(DBGraRecord.GRCategory) & vbTab
            RecString = RecString & Trim(DBGraRecord.GRMainTypeDenomination) & vbTab
            RecString = RecString & Trim(DBGraRecord.GRSubType) & vbTab
            RecString = RecString & Trim(DBGraRecord.GRGrade) & vbTab
            RecString = RecString & Trim(DBGraRecord.GRGradeCompare) & vbTab
            RecString = RecString & Trim(DBGraRecord.GRText) & vbTab
            RecString = RecString & Trim(DBGraRecord.GRFileName) & vbTab
            ioFile.WriteLine(RecString)
        Next Index
        ioFile.Close()
    End Sub
    ''' <summary>
    ''' The handler takes no parameters, which matches the RaiseEvent in FormClosing that passes
    ''' none.
    ''' </summary>
    Public Delegate Sub GraderIsClosingEventHandler()
End Class
