' Declares the state and controls of a coin-grading display form that builds on
' DisplayWin.DisplayWin. Its fields hold the image strip position and limits, animation progress,
' the current selection and lookup tables of grade suffixes and grade names. It also holds
' GradeText objects, the Infragistics controls of the gallery, compare and administration areas,
' and a GraderIsClosing event for listeners. The constructor must run InitializeComponent before
' any control field is used, and Dispose frees the designer container before handing off to the
' base form.
#Region "Imports statements"
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Windows.Forms.ListBox
Imports GradeText.GradeText
Imports System.Drawing.Color
#End Region

Partial Public Class DisplayGradeII
    Inherits DisplayWin.DisplayWin
#Region "Main Class Variables"

    ' Initialize main class variables
    Private MyImageIndex As Integer
    ''' <summary>
    ''' Upper bound paired with MyImageIndex, the current position in the image sequence.
    ''' </summary>
    Private MyImageMax As Integer
    Private MyNumBigPics As Integer
    Private MyStartType As String
    Private MyStartGrade As String
    ''' <summary>
    ''' Short, so any font size assigned here must fit within the Short range.
    ''' </summary>
    Private MyFontSize As Short
    Private MyFontColor As System.Drawing.Color
    ''' <summary>
    ''' New String(72) gives 73 slots, indexes 0 through 72, each Nothing until assigned.
    ''' </summary>
    Private InsertCaps() As String = New String(72) {}
    ''' <summary>
    ''' Flag for whether an animation is running; AnimateStart, AnimateSequence and AnimateStep
    ''' below hold its progress.
    ''' </summary>
    Private AnimateActive As Boolean
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so it can be concatenated before it is first
    ''' assigned.
    ''' </summary>
    Private ImagePrefix As String = ""
    ''' <summary>
    ''' Two-dimensional table of 8 rows (0 to 7) by 2 columns (0 and 1), all zero until filled.
    ''' </summary>
    Private Sequences(,) As Long = New Long(7, 1) {}
    Private AnimateStart As Integer
    Private AnimateSequence As Integer
    Private AnimateStep As Short
    Private MyCaller As String
    Private SelectedCoinPic As String
    Private SelectedType As String
    Private SelectedCategory As String
    ''' <summary>
    ''' Long row position of the selected entry in the administration grid.
    ''' </summary>
    Private SelectedAdminRow As Long
    ''' <summary>
    ''' Ten lowercase grade suffixes at indexes 0 to 9: eight two-letter codes followed by "ms63"
    ''' and "ms65", which add a number to the "ms" code at index 7.
    ''' </summary>
    Private GradeSuffix() As String = New String(9) {"ag", "gg", "vg", "ff", "vf", "ef", "au", "ms", "ms63", "ms65"}
    ''' <summary>
    ''' Thirty entries where index 0 is blank, so the grade names sit at indexes 1 to 29 in
    ''' ascending order of their number, from "AG-3" at index 1 to "MS-70" at index 29.
    ''' </summary>
    Private GradeNames() As String = New String(29) {"", _
                                                     "AG-3", _
                                                     "G-4", _
                                                     "G-6", _
                                                     "VG-8", _
                                                     "VG-10", _
                                                     "F-12", _
                                                     "F-15", _
                                                     "VF-20", _
                                                     "VF-25", _
                                                     "VF-30", _
                                                     "VF-35", _
                                                     "EF-40", _
                                                     "EF-45", _
                                                     "EF-48", _
                                                     "AU-50", _
                                                     "AU-53", _
                                                     "AU-55", _
                                                     "AU-58", _
                                                     "MS-60", _
                                                     "MS-61", _
                                                     "MS-62", _
                                                     "MS-63", _
                                                     "MS-64", _
                                                     "MS-65", _
                                                     "MS-66", _
                                                     "MS-67", _
                                                     "MS-68", _
                                                     "MS-69", _
                                                     "MS-70"}
#End Region

#Region "Related to Display Grade Text information"
    ''' <summary>
    ''' Each New field here is created when the form object is constructed, before the constructor
    ''' body runs.
    ''' </summary>
    Private errDG As New ErrorMsg.ErrorMsg
    Private DBGradeText As New GradeText.GradeText
    ''' <summary>
    ''' Declared without New, so it holds only what is later assigned to it.
    ''' </summary>
    Private DBGraRecord As GradeText.GradeText.GradeTextRecord
    ''' <summary>
    ''' Separate instance from DBGradeText, so state held by one is independent of the other.
    ''' </summary>
    Private NewDBGradeText As New GradeText.GradeText
    ' Variables for the administation tab
    Private LastSelectedPic As String
    ''' <summary>
    ''' Paired with LastSelectedPic to remember the last gallery slot chosen on the administration
    ''' tab.
    ''' </summary>
    Private LastGallerySlot As Integer
#End Region

    ''' <summary>
    ''' WithEvents fields attach any handlers declared with Handles clauses whenever a control is
    ''' assigned to them, normally inside InitializeComponent.
    ''' </summary>
    Friend WithEvents UDSGradeInfo As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents UDSGrades As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents UGBGrading As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UTabGalLeft As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UTPSharedControls As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UPBGalLeft As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UTPCompare As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UTPSelectedGrade As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UBAdminToggle As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UEGBAdmin As Infragistics.Win.Misc.UltraExpandableGroupBox
    Friend WithEvents UGBAdmin As Infragistics.Win.Misc.UltraExpandableGroupBoxPanel
    Friend WithEvents UGAdminRows As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UBSaveRecords As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ULAdminFileName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UTEFileName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ULAdminText As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UCEGradeCompare As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UCEGrade As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ULAdminComparison As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ULAdminGrade As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OptSide As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ULAdminType As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UTERecType As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ULAdminTypeDenom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UTETypeDenom As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ULAdminCategory As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UBDeleteRecord As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UBAddRecord As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UBModifyRecord As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UBGetRecords As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UTECategory As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UTEGradeText As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ULCompare As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ULSelectedGrade As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' UPBG10 and UPBG9 extend the image strip slots UPBG1 to UPBG8 declared in the Designer Code
    ''' region.
    ''' </summary>
    Friend WithEvents UPBG10 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UPBG9 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ULHigherGrade As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UBDuplicate As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UBExport As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UDSTypeConversion As Infragistics.Win.UltraWinDataSource.UltraDataSource

    ''' <summary>
    ''' Declared without a size, so it stays Nothing until an array is assigned.
    ''' </summary>
    Private GradingText() As String

    ''' <summary>
    ''' Public event other code can subscribe to; its signature comes from
    ''' GraderIsClosingEventHandler.
    ''' </summary>
    Public Event GraderIsClosing As GraderIsClosingEventHandler

    ''' <summary>
    ''' InitializeComponent creates the controls and assigns the WithEvents fields, so it must run
    ''' before any control is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ' Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so owned components are freed only
        ' then and not during finalization.
        If disposing Then
            ' components may stay Nothing when the designer adds no components needing disposal,
            ' so it is checked first.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Always called, whatever the value of disposing, so the base form also releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

#Region "Designer Code"
    ''' <summary>
    ''' Container of designer-created components that Dispose releases.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer-declared controls, wired up by InitializeComponent like the WithEvents fields
    ''' above.
    ''' </summary>
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents UGBSelect As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UPBGalRight As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UGBImageStrip As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' Picture boxes UPBG1 to UPBG8, with UPBG9 and UPBG10 declared earlier, form the slots of the
    ''' image strip.
    ''' </summary>
    Friend WithEvents UPBG5 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UPBG4 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UPBG3 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UPBG2 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UPBG1 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UPBG6 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UPBG7 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UPBG8 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents ULGradeStrip As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UEGBCoinType As Infragistics.Win.Misc.UltraExpandableGroupBox
    Friend WithEvents UEGSelectCategoryType As Infragistics.Win.Misc.UltraExpandableGroupBoxPanel
    Friend WithEvents UltraTree1 As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents UOptSide As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UPopNotes As Infragistics.Win.Misc.UltraPopupControlContainer
    ''' <summary>
    ''' Standard file-open dialog.
    ''' </summary>
    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
#End Region
End Class
