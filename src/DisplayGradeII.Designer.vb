Imports DisplayWin, ErrorMsg, System.Text, Database, DisplayGrade
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinDataSource
Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolTip
Imports Infragistics.Win.UltraWinTree

Partial Public Class DisplayGradeII
    Inherits DisplayWin.DisplayWin

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Clicking on an image will place it into the leftmost enlarged window below.", Infragistics.Win.ToolTipImage.[Default], "Enlarge Image", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim TreeNode7 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode1 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode2 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode3 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode4 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode5 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode6 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode97 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode34 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode8 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode9 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode10 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode11 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode12 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode13 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode14 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode15 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode16 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode17 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode18 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode19 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode20 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode21 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode22 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode23 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode24 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode25 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode26 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode27 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode28 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode29 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode30 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode31 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode32 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode33 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode53 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode35 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode36 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode37 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode38 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode39 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode40 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode41 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode42 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode43 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode44 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode45 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode46 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode47 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode48 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode49 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode50 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode51 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode52 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode65 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode54 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode55 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode56 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode57 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode58 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode59 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode60 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode61 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode62 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode63 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim TreeNode64 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim UltraDataColumn1 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Record Type")
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Side")
        Dim UltraDataColumn3 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Category")
        Dim UltraDataColumn4 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("TypeDenom")
        Dim UltraDataColumn5 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Text")
        Dim UltraDataColumn6 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Grade")
        Dim UltraDataColumn7 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("GradeCompare")
        Dim UltraDataColumn8 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("FileName")
        Dim UltraDataColumn9 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("RecordNumber")
        Dim UltraDataColumn10 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Extra")
        Dim UltraDataColumn11 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Grade")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Record Type")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Side")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Category")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeDenom")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Text")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grade")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GradeCompare")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FileName")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecordNumber")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Extra")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraDataColumn12 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("AbbrNumber")
        Dim UltraDataColumn13 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Grader1Type")
        Dim UltraDataColumn14 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Grader2Cat")
        Dim UltraDataColumn15 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Grader2Type")
        Me.UTPCompare = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ULCompare = New Infragistics.Win.Misc.UltraLabel
        Me.UTPSelectedGrade = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ULSelectedGrade = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ULHigherGrade = New Infragistics.Win.Misc.UltraLabel
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.UPBG1 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG5 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG4 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG3 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG2 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG6 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG7 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG8 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG9 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPBG10 = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UGBSelect = New Infragistics.Win.Misc.UltraGroupBox
        Me.UBAdminToggle = New Infragistics.Win.Misc.UltraButton
        Me.UOptSide = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UEGBCoinType = New Infragistics.Win.Misc.UltraExpandableGroupBox
        Me.UEGSelectCategoryType = New Infragistics.Win.Misc.UltraExpandableGroupBoxPanel
        Me.UltraTree1 = New Infragistics.Win.UltraWinTree.UltraTree
        Me.ULGradeStrip = New Infragistics.Win.Misc.UltraLabel
        Me.UGBImageStrip = New Infragistics.Win.Misc.UltraGroupBox
        Me.UDSGradeInfo = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.UDSGrades = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.UPBGalRight = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UPopNotes = New Infragistics.Win.Misc.UltraPopupControlContainer(Me.components)
        Me.OFD1 = New System.Windows.Forms.OpenFileDialog
        Me.UGBGrading = New Infragistics.Win.Misc.UltraGroupBox
        Me.UEGBAdmin = New Infragistics.Win.Misc.UltraExpandableGroupBox
        Me.UGBAdmin = New Infragistics.Win.Misc.UltraExpandableGroupBoxPanel
        Me.UBExport = New Infragistics.Win.Misc.UltraButton
        Me.UBDuplicate = New Infragistics.Win.Misc.UltraButton
        Me.UGAdminRows = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UBSaveRecords = New Infragistics.Win.Misc.UltraButton
        Me.ULAdminFileName = New Infragistics.Win.Misc.UltraLabel
        Me.UTEFileName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ULAdminText = New Infragistics.Win.Misc.UltraLabel
        Me.UCEGradeCompare = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UCEGrade = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.ULAdminComparison = New Infragistics.Win.Misc.UltraLabel
        Me.ULAdminGrade = New Infragistics.Win.Misc.UltraLabel
        Me.OptSide = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.ULAdminType = New Infragistics.Win.Misc.UltraLabel
        Me.UTERecType = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ULAdminTypeDenom = New Infragistics.Win.Misc.UltraLabel
        Me.UTETypeDenom = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ULAdminCategory = New Infragistics.Win.Misc.UltraLabel
        Me.UBDeleteRecord = New Infragistics.Win.Misc.UltraButton
        Me.UBAddRecord = New Infragistics.Win.Misc.UltraButton
        Me.UBModifyRecord = New Infragistics.Win.Misc.UltraButton
        Me.UBGetRecords = New Infragistics.Win.Misc.UltraButton
        Me.UTECategory = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UTEGradeText = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UTabGalLeft = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UTPSharedControls = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UPBGalLeft = New Infragistics.Win.UltraWinEditors.UltraPictureBox
        Me.UDSTypeConversion = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.UTPCompare.SuspendLayout()
        Me.UTPSelectedGrade.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.UGBSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UGBSelect.SuspendLayout()
        CType(Me.UOptSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UEGBCoinType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UEGBCoinType.SuspendLayout()
        Me.UEGSelectCategoryType.SuspendLayout()
        CType(Me.UltraTree1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UGBImageStrip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UGBImageStrip.SuspendLayout()
        CType(Me.UDSGradeInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UDSGrades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UGBGrading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UGBGrading.SuspendLayout()
        CType(Me.UEGBAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UEGBAdmin.SuspendLayout()
        Me.UGBAdmin.SuspendLayout()
        CType(Me.UGAdminRows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTEFileName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UCEGradeCompare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UCEGrade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTERecType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTETypeDenom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTECategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTEGradeText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTabGalLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UTabGalLeft.SuspendLayout()
        CType(Me.UDSTypeConversion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UTPCompare
        '
        Me.UTPCompare.Controls.Add(Me.ULCompare)
        Me.UTPCompare.Location = New System.Drawing.Point(2, 27)
        Me.UTPCompare.Name = "UTPCompare"
        Me.UTPCompare.Size = New System.Drawing.Size(998, 124)
        '
        'ULCompare
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Me.ULCompare.Appearance = Appearance18
        Me.ULCompare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ULCompare.Location = New System.Drawing.Point(0, 0)
        Me.ULCompare.Name = "ULCompare"
        Me.ULCompare.Size = New System.Drawing.Size(998, 124)
        Me.ULCompare.TabIndex = 0
        '
        'UTPSelectedGrade
        '
        Me.UTPSelectedGrade.Controls.Add(Me.ULSelectedGrade)
        Me.UTPSelectedGrade.Location = New System.Drawing.Point(-10000, -10000)
        Me.UTPSelectedGrade.Name = "UTPSelectedGrade"
        Me.UTPSelectedGrade.Size = New System.Drawing.Size(998, 124)
        '
        'ULSelectedGrade
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.ULSelectedGrade.Appearance = Appearance17
        Me.ULSelectedGrade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ULSelectedGrade.Location = New System.Drawing.Point(0, 0)
        Me.ULSelectedGrade.Name = "ULSelectedGrade"
        Me.ULSelectedGrade.Size = New System.Drawing.Size(998, 124)
        Me.ULSelectedGrade.TabIndex = 1
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ULHigherGrade)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(998, 124)
        '
        'ULHigherGrade
        '
        Appearance29.BackColor = System.Drawing.Color.Transparent
        Me.ULHigherGrade.Appearance = Appearance29
        Me.ULHigherGrade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ULHigherGrade.Location = New System.Drawing.Point(0, 0)
        Me.ULHigherGrade.Name = "ULHigherGrade"
        Me.ULHigherGrade.Size = New System.Drawing.Size(998, 124)
        Me.ULHigherGrade.TabIndex = 2
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'UPBG1
        '
        Me.UPBG1.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG1.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG1.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG1.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG1.Location = New System.Drawing.Point(1, 0)
        Me.UPBG1.Name = "UPBG1"
        Me.UPBG1.Size = New System.Drawing.Size(80, 79)
        Me.UPBG1.TabIndex = 27
        Me.UPBG1.Tag = "ag"
        UltraToolTipInfo1.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo1.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG1, UltraToolTipInfo1)
        '
        'UPBG5
        '
        Me.UPBG5.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG5.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG5.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG5.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG5.Location = New System.Drawing.Point(321, 0)
        Me.UPBG5.Name = "UPBG5"
        Me.UPBG5.Size = New System.Drawing.Size(80, 79)
        Me.UPBG5.TabIndex = 31
        Me.UPBG5.Tag = "vf"
        UltraToolTipInfo2.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo2.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG5, UltraToolTipInfo2)
        '
        'UPBG4
        '
        Me.UPBG4.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG4.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG4.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG4.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG4.Location = New System.Drawing.Point(241, 0)
        Me.UPBG4.Name = "UPBG4"
        Me.UPBG4.Size = New System.Drawing.Size(80, 79)
        Me.UPBG4.TabIndex = 30
        Me.UPBG4.Tag = "ff"
        UltraToolTipInfo3.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo3.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG4, UltraToolTipInfo3)
        '
        'UPBG3
        '
        Me.UPBG3.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG3.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG3.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG3.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG3.Location = New System.Drawing.Point(161, 0)
        Me.UPBG3.Name = "UPBG3"
        Me.UPBG3.Size = New System.Drawing.Size(80, 79)
        Me.UPBG3.TabIndex = 29
        Me.UPBG3.Tag = "vg"
        UltraToolTipInfo4.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo4.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG3, UltraToolTipInfo4)
        '
        'UPBG2
        '
        Me.UPBG2.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG2.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG2.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG2.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG2.Location = New System.Drawing.Point(81, 0)
        Me.UPBG2.Name = "UPBG2"
        Me.UPBG2.Size = New System.Drawing.Size(80, 79)
        Me.UPBG2.TabIndex = 28
        Me.UPBG2.Tag = "gg"
        UltraToolTipInfo5.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo5.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG2, UltraToolTipInfo5)
        '
        'UPBG6
        '
        Me.UPBG6.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG6.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG6.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG6.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG6.Location = New System.Drawing.Point(401, 0)
        Me.UPBG6.Name = "UPBG6"
        Me.UPBG6.Size = New System.Drawing.Size(80, 79)
        Me.UPBG6.TabIndex = 32
        Me.UPBG6.Tag = "ef"
        UltraToolTipInfo6.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo6.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG6, UltraToolTipInfo6)
        '
        'UPBG7
        '
        Me.UPBG7.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG7.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG7.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG7.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG7.Location = New System.Drawing.Point(481, 0)
        Me.UPBG7.Name = "UPBG7"
        Me.UPBG7.Size = New System.Drawing.Size(80, 79)
        Me.UPBG7.TabIndex = 33
        Me.UPBG7.Tag = "au"
        UltraToolTipInfo7.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo7.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG7, UltraToolTipInfo7)
        '
        'UPBG8
        '
        Me.UPBG8.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG8.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG8.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG8.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG8.Location = New System.Drawing.Point(561, 0)
        Me.UPBG8.Name = "UPBG8"
        Me.UPBG8.Size = New System.Drawing.Size(80, 79)
        Me.UPBG8.TabIndex = 34
        Me.UPBG8.Tag = "ms"
        UltraToolTipInfo8.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo8.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG8, UltraToolTipInfo8)
        '
        'UPBG9
        '
        Me.UPBG9.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG9.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG9.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG9.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG9.Location = New System.Drawing.Point(641, 0)
        Me.UPBG9.Name = "UPBG9"
        Me.UPBG9.Size = New System.Drawing.Size(80, 79)
        Me.UPBG9.TabIndex = 35
        Me.UPBG9.Tag = "ms63"
        UltraToolTipInfo9.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo9.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG9, UltraToolTipInfo9)
        '
        'UPBG10
        '
        Me.UPBG10.BackColor = System.Drawing.SystemColors.Window
        Me.UPBG10.BorderShadowColor = System.Drawing.SystemColors.ActiveCaption
        Me.UPBG10.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UPBG10.Dock = System.Windows.Forms.DockStyle.Left
        Me.UPBG10.Location = New System.Drawing.Point(721, 0)
        Me.UPBG10.Name = "UPBG10"
        Me.UPBG10.Size = New System.Drawing.Size(80, 79)
        Me.UPBG10.TabIndex = 36
        Me.UPBG10.Tag = "ms65"
        UltraToolTipInfo10.ToolTipText = "Clicking on an image will place it into the leftmost enlarged window below."
        UltraToolTipInfo10.ToolTipTitle = "Enlarge Image"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UPBG10, UltraToolTipInfo10)
        '
        'UGBSelect
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UGBSelect.Appearance = Appearance13
        Me.UGBSelect.Controls.Add(Me.UBAdminToggle)
        Me.UGBSelect.Controls.Add(Me.UOptSide)
        Me.UGBSelect.Controls.Add(Me.UEGBCoinType)
        Me.UGBSelect.Controls.Add(Me.ULGradeStrip)
        Me.UGBSelect.Controls.Add(Me.UGBImageStrip)
        Me.UGBSelect.Dock = System.Windows.Forms.DockStyle.Top
        Me.UGBSelect.Location = New System.Drawing.Point(0, 0)
        Me.UGBSelect.Name = "UGBSelect"
        Me.UGBSelect.Size = New System.Drawing.Size(1008, 156)
        Me.UGBSelect.TabIndex = 38
        '
        'UBAdminToggle
        '
        Me.UBAdminToggle.Location = New System.Drawing.Point(905, 111)
        Me.UBAdminToggle.Name = "UBAdminToggle"
        Me.UBAdminToggle.Size = New System.Drawing.Size(75, 30)
        Me.UBAdminToggle.TabIndex = 46
        Me.UBAdminToggle.Text = "Admin On/Off"
        Me.UBAdminToggle.Visible = False
        '
        'UOptSide
        '
        Me.UOptSide.BackColor = System.Drawing.Color.Transparent
        Me.UOptSide.BackColorInternal = System.Drawing.Color.Transparent
        Me.UOptSide.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "0"
        ValueListItem1.DisplayText = "Obverse"
        ValueListItem2.DataValue = "1"
        ValueListItem2.DisplayText = "Reverse"
        Me.UOptSide.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.UOptSide.ItemSpacingVertical = 3
        Me.UOptSide.Location = New System.Drawing.Point(909, 27)
        Me.UOptSide.Name = "UOptSide"
        Me.UOptSide.Size = New System.Drawing.Size(88, 52)
        Me.UOptSide.TabIndex = 44
        '
        'UEGBCoinType
        '
        Me.UEGBCoinType.BackColorInternal = System.Drawing.Color.Transparent
        Me.UEGBCoinType.Controls.Add(Me.UEGSelectCategoryType)
        Me.UEGBCoinType.ExpandedSize = New System.Drawing.Size(244, 136)
        Me.UEGBCoinType.ForeColor = System.Drawing.Color.Black
        Me.UEGBCoinType.Location = New System.Drawing.Point(655, 8)
        Me.UEGBCoinType.Name = "UEGBCoinType"
        Me.UEGBCoinType.Size = New System.Drawing.Size(244, 136)
        Me.UEGBCoinType.TabIndex = 43
        Me.UEGBCoinType.Text = "Coin Type Selection"
        '
        'UEGSelectCategoryType
        '
        Me.UEGSelectCategoryType.Controls.Add(Me.UltraTree1)
        Me.UEGSelectCategoryType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UEGSelectCategoryType.Location = New System.Drawing.Point(3, 19)
        Me.UEGSelectCategoryType.Name = "UEGSelectCategoryType"
        Me.UEGSelectCategoryType.Size = New System.Drawing.Size(238, 114)
        Me.UEGSelectCategoryType.TabIndex = 0
        '
        'UltraTree1
        '
        Me.UltraTree1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTree1.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.UltraTree1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTree1.Name = "UltraTree1"
        Me.UltraTree1.NodeConnectorColor = System.Drawing.SystemColors.ControlDark
        TreeNode1.Key = "Des-Flowing Hair"
        TreeNode1.Text = "Flowing Hair"
        TreeNode2.Key = "Des-Liberty Cap"
        TreeNode2.Text = "Liberty Cap"
        TreeNode3.Key = "Des-Draped Bust"
        TreeNode3.Text = "Draped Bust"
        TreeNode4.Key = "Des-Classic Head"
        TreeNode4.Text = "Classic Head"
        TreeNode5.Key = "Des-Matron Head"
        TreeNode5.Text = "Matron Head"
        TreeNode6.Key = "Des-Braided Hair"
        TreeNode6.Text = "Braided Hair"
        TreeNode97.Key = "des-capped bust"
        TreeNode97.Text = "Capped Bust"
        TreeNode7.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode97})
        TreeNode7.Text = "Early Coin Designs (1793-1850)"
        TreeNode8.Key = "cent-fly"
        TreeNode8.Text = "Cent-Flying Eagle"
        TreeNode9.Key = "cent-indian"
        TreeNode9.Text = "Cent-Indian Head"
        TreeNode10.Key = "cent-wheat"
        TreeNode10.Text = "Cent-Lincoln Wheat"
        TreeNode11.Key = "two-cent"
        TreeNode11.Text = "Two Cent"
        TreeNode12.Key = "three-cent-silver"
        TreeNode12.Text = "Three Cent Silver"
        TreeNode13.Key = "three-cent-nickel"
        TreeNode13.Text = "Three Cent-Nickel"
        TreeNode14.Key = "half-dime-seated"
        TreeNode14.Text = "Half Dime-Seated Liberty"
        TreeNode15.Key = "nickel-shield"
        TreeNode15.Text = "Nickel-Shield"
        TreeNode16.Key = "nickel-liberty"
        TreeNode16.Text = "Nickel-Liberty"
        TreeNode17.Key = "nickel-buffalo"
        TreeNode17.Text = "Nickel-Buffalo"
        TreeNode18.Key = "dime-seated"
        TreeNode18.Text = "Dime-Seated Liberty"
        TreeNode19.Key = "dime-barber"
        TreeNode19.Text = "Dime-Barber"
        TreeNode20.Key = "dime-mercury"
        TreeNode20.Text = "Dime-Mercury"
        TreeNode21.Key = "twenty-cent"
        TreeNode21.Text = "Twenty Cent"
        TreeNode22.Key = "quarter-seated"
        TreeNode22.Text = "Quarter-Seated Liberty"
        TreeNode23.Key = "quarter-barber"
        TreeNode23.Text = "Quarter-Barber"
        TreeNode24.Key = "quarter-standing"
        TreeNode24.Text = "Quarter-Standing Liberty"
        TreeNode25.Key = "quarter-washington"
        TreeNode25.Text = "Quarter-Washington"
        TreeNode26.Key = "half-dollar-seated"
        TreeNode26.Text = "Half Dollar-Seated Liberty"
        TreeNode27.Key = "half-dollar-barber"
        TreeNode27.Text = "Half Dollar-Barber"
        TreeNode28.Key = "half-dollar-walking"
        TreeNode28.Text = "Half Dollar-Walking Liberty"
        TreeNode29.Key = "half-dollar-franklin"
        TreeNode29.Text = "Half Dollar-Franklin"
        TreeNode30.Key = "dollar-seated"
        TreeNode30.Text = "Dollar-Seated Liberty"
        TreeNode31.Key = "dollar-trade"
        TreeNode31.Text = "Dollar-Trade"
        TreeNode32.Key = "dollar-morgan"
        TreeNode32.Text = "Dollar-Morgan"
        TreeNode33.Key = "dollar-peace"
        TreeNode33.Text = "Dollar-Peace"
        TreeNode34.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33})
        TreeNode34.Text = "Collector Coins 1850-1964"
        TreeNode35.Key = "Gold Dollar-T2"
        TreeNode35.Text = "Dollar-Type II"
        TreeNode36.Key = "Gold Dollar-T3"
        TreeNode36.Text = "Dollar-Type III"
        TreeNode37.Key = "Gold Quarter Eagle-Capped"
        TreeNode37.Text = "Quarter Eagle-Capped Bust"
        TreeNode38.Key = "Gold Quarter Eagle-Capped Head"
        TreeNode38.Text = "Quarter Eagle-Capped Head"
        TreeNode39.Key = "Gold Quarter Eagle-Classic"
        TreeNode39.Text = "Quarter Eagle-Classic Head"
        TreeNode40.Key = "Gold Quarter Eagle-Indian"
        TreeNode40.Text = "Quarter Eagle-Indian Head"
        TreeNode41.Key = "Gold3"
        TreeNode41.Text = "Three Dollar-Princess"
        TreeNode42.Key = "Gold Half Eagle-Capped"
        TreeNode42.Text = "Half Eagle-Capped Bust"
        TreeNode43.Key = "Gold Half Eagle-Classic"
        TreeNode43.Text = "Half Eagle-Classic Head"
        TreeNode44.Key = "Gold Half Eagle-Coronet"
        TreeNode44.Text = "Half Eagle-Liberty Head"
        TreeNode45.Key = "Gold Half Eagle-Indian"
        TreeNode45.Text = "Half Eagle-Indian Head"
        TreeNode46.Key = "Gold Eagle-Capped"
        TreeNode46.Text = "Eagle-Capped Bust"
        TreeNode47.Key = "Gold Eagle-Coronet"
        TreeNode47.Text = "Eagle-Liberty Head"
        TreeNode48.Key = "Gold Eagle-Indian"
        TreeNode48.Text = "Eagle-Indian"
        TreeNode49.Key = "gold20-liberty"
        TreeNode49.Text = "Double Eagle-Liberty"
        TreeNode50.Key = "Gold20-saint"
        TreeNode50.Text = "Double Eagle-Saint Gaudens"
        TreeNode51.Key = "Gold Dollar-T1"
        TreeNode51.Text = "Dollar-Type I"
        TreeNode52.Key = "Gold Quarter Eagle-Coronet"
        TreeNode52.Text = "Quarter Eagle-Liberty Coronet"
        TreeNode53.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52})
        TreeNode53.Text = "Gold Coins - 1793-1933"
        TreeNode54.Key = "Cent-Memorial"
        TreeNode54.Text = "Cent-Lincoln Memorial"
        TreeNode55.Key = "nickel-jeff"
        TreeNode55.Text = "Nickel-Jefferson"
        TreeNode56.Key = "dime-roos"
        TreeNode56.Text = "Dime-Roosevelt"
        TreeNode57.Key = "quarter-state"
        TreeNode57.Text = "Quarter-Statehood"
        TreeNode58.Key = "quarter-terr"
        TreeNode58.Text = "Quarter-Territorial"
        TreeNode59.Key = "quarter-atb"
        TreeNode59.Text = "Quarter-America the Beautiful"
        TreeNode60.Key = "half-dollar-kennedy"
        TreeNode60.Text = "Half Dollar-Kennedy"
        TreeNode61.Key = "dollar-eisen"
        TreeNode61.Text = "Dollar-Eisenhower"
        TreeNode62.Key = "dollar-sba"
        TreeNode62.Text = "Dollar-Susan B Anthony"
        TreeNode63.Key = "dollar-sacag"
        TreeNode63.Text = "Dollar-Sacagawea"
        TreeNode64.Key = "dollar-pres"
        TreeNode64.Text = "Dollar-Presidents"
        TreeNode65.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61, TreeNode62, TreeNode63, TreeNode64})
        TreeNode65.Text = "Modern Coins - Post 1964 designs"
        Me.UltraTree1.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {TreeNode7, TreeNode34, TreeNode53, TreeNode65})
        Me.UltraTree1.Size = New System.Drawing.Size(238, 114)
        Me.UltraTree1.TabIndex = 0
        '
        'ULGradeStrip
        '
        Me.ULGradeStrip.BackColorInternal = System.Drawing.Color.Transparent
        Me.ULGradeStrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ULGradeStrip.Location = New System.Drawing.Point(8, 120)
        Me.ULGradeStrip.Name = "ULGradeStrip"
        Me.ULGradeStrip.Size = New System.Drawing.Size(796, 16)
        Me.ULGradeStrip.TabIndex = 40
        Me.ULGradeStrip.Text = "         AG                 G                VG                   F                    VF                 EF                 AU              MS60             MS63              MS65"
        '
        'UGBImageStrip
        '
        Me.UGBImageStrip.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.None
        Me.UGBImageStrip.Controls.Add(Me.UPBG10)
        Me.UGBImageStrip.Controls.Add(Me.UPBG9)
        Me.UGBImageStrip.Controls.Add(Me.UPBG8)
        Me.UGBImageStrip.Controls.Add(Me.UPBG7)
        Me.UGBImageStrip.Controls.Add(Me.UPBG6)
        Me.UGBImageStrip.Controls.Add(Me.UPBG5)
        Me.UGBImageStrip.Controls.Add(Me.UPBG4)
        Me.UGBImageStrip.Controls.Add(Me.UPBG3)
        Me.UGBImageStrip.Controls.Add(Me.UPBG2)
        Me.UGBImageStrip.Controls.Add(Me.UPBG1)
        Me.UGBImageStrip.Location = New System.Drawing.Point(8, 40)
        Me.UGBImageStrip.Name = "UGBImageStrip"
        Me.UGBImageStrip.Size = New System.Drawing.Size(800, 80)
        Me.UGBImageStrip.TabIndex = 39
        '
        'UDSGradeInfo
        '
        UltraDataColumn9.DataType = GetType(Integer)
        Me.UDSGradeInfo.Band.Columns.AddRange(New Object() {UltraDataColumn1, UltraDataColumn2, UltraDataColumn3, UltraDataColumn4, UltraDataColumn5, UltraDataColumn6, UltraDataColumn7, UltraDataColumn8, UltraDataColumn9, UltraDataColumn10})
        '
        'UDSGrades
        '
        Me.UDSGrades.Band.Columns.AddRange(New Object() {UltraDataColumn11})
        Me.UDSGrades.Rows.AddRange(New Object() {
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "Poor-1"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "Fair-2"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "G-4"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "G-6"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "VG-8"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "VG-10"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "F-12"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "F-15"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "VF-20"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "VF-25"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "VF-30"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "VF-35"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "EF-40"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "EF-45"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "EF-48"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "AU-50"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "AU-53"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "AU-55"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "AU-58"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-60"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-61"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-62"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-63"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-64"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-65"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-66"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-67"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-68"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-69"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Grade", "MS-70"})})
        '
        'UPBGalRight
        '
        Me.UPBGalRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UPBGalRight.BorderShadowColor = System.Drawing.Color.Empty
        Me.UPBGalRight.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dashed
        Me.UPBGalRight.DrawBorderShadow = True
        Me.UPBGalRight.Location = New System.Drawing.Point(618, 19)
        Me.UPBGalRight.Name = "UPBGalRight"
        Me.UPBGalRight.ScaleImage = Infragistics.Win.ScaleImage.Always
        Me.UPBGalRight.Size = New System.Drawing.Size(377, 377)
        Me.UPBGalRight.TabIndex = 26
        '
        'UPopNotes
        '
        Me.UPopNotes.PreferredDropDownSize = New System.Drawing.Size(0, 0)
        '
        'UGBGrading
        '
        Me.UGBGrading.Controls.Add(Me.UEGBAdmin)
        Me.UGBGrading.Controls.Add(Me.UTabGalLeft)
        Me.UGBGrading.Controls.Add(Me.UPBGalLeft)
        Me.UGBGrading.Controls.Add(Me.UPBGalRight)
        Me.UGBGrading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UGBGrading.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UGBGrading.Location = New System.Drawing.Point(0, 156)
        Me.UGBGrading.Name = "UGBGrading"
        Me.UGBGrading.Size = New System.Drawing.Size(1008, 558)
        Me.UGBGrading.TabIndex = 45
        Me.UGBGrading.Text = "Grading Information"
        '
        'UEGBAdmin
        '
        Me.UEGBAdmin.Controls.Add(Me.UGBAdmin)
        Me.UEGBAdmin.Expanded = False
        Me.UEGBAdmin.ExpandedSize = New System.Drawing.Size(898, 458)
        Me.UEGBAdmin.Location = New System.Drawing.Point(44, 26)
        Me.UEGBAdmin.Name = "UEGBAdmin"
        Me.UEGBAdmin.Size = New System.Drawing.Size(898, 25)
        Me.UEGBAdmin.TabIndex = 46
        Me.UEGBAdmin.Text = "Grading Text Administration"
        Me.UEGBAdmin.Visible = False
        '
        'UGBAdmin
        '
        Me.UGBAdmin.Controls.Add(Me.UBExport)
        Me.UGBAdmin.Controls.Add(Me.UBDuplicate)
        Me.UGBAdmin.Controls.Add(Me.UGAdminRows)
        Me.UGBAdmin.Controls.Add(Me.UBSaveRecords)
        Me.UGBAdmin.Controls.Add(Me.ULAdminFileName)
        Me.UGBAdmin.Controls.Add(Me.UTEFileName)
        Me.UGBAdmin.Controls.Add(Me.ULAdminText)
        Me.UGBAdmin.Controls.Add(Me.UCEGradeCompare)
        Me.UGBAdmin.Controls.Add(Me.UCEGrade)
        Me.UGBAdmin.Controls.Add(Me.ULAdminComparison)
        Me.UGBAdmin.Controls.Add(Me.ULAdminGrade)
        Me.UGBAdmin.Controls.Add(Me.OptSide)
        Me.UGBAdmin.Controls.Add(Me.ULAdminType)
        Me.UGBAdmin.Controls.Add(Me.UTERecType)
        Me.UGBAdmin.Controls.Add(Me.ULAdminTypeDenom)
        Me.UGBAdmin.Controls.Add(Me.UTETypeDenom)
        Me.UGBAdmin.Controls.Add(Me.ULAdminCategory)
        Me.UGBAdmin.Controls.Add(Me.UBDeleteRecord)
        Me.UGBAdmin.Controls.Add(Me.UBAddRecord)
        Me.UGBAdmin.Controls.Add(Me.UBModifyRecord)
        Me.UGBAdmin.Controls.Add(Me.UBGetRecords)
        Me.UGBAdmin.Controls.Add(Me.UTECategory)
        Me.UGBAdmin.Controls.Add(Me.UTEGradeText)
        Me.UGBAdmin.Location = New System.Drawing.Point(-10000, -10000)
        Me.UGBAdmin.Name = "UGBAdmin"
        Me.UGBAdmin.Size = New System.Drawing.Size(892, 436)
        Me.UGBAdmin.TabIndex = 0
        Me.UGBAdmin.Visible = False
        '
        'UBExport
        '
        Me.UBExport.Location = New System.Drawing.Point(389, 259)
        Me.UBExport.Name = "UBExport"
        Me.UBExport.Size = New System.Drawing.Size(115, 24)
        Me.UBExport.TabIndex = 56
        Me.UBExport.Text = "Export CSV"
        '
        'UBDuplicate
        '
        Me.UBDuplicate.Location = New System.Drawing.Point(567, 277)
        Me.UBDuplicate.Name = "UBDuplicate"
        Me.UBDuplicate.Size = New System.Drawing.Size(115, 24)
        Me.UBDuplicate.TabIndex = 55
        Me.UBDuplicate.Text = "Duplicate for New Type"
        '
        'UGAdminRows
        '
        Me.UGAdminRows.DataMember = "Band 0"
        Me.UGAdminRows.DataSource = Me.UDSGradeInfo
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UGAdminRows.DisplayLayout.Appearance = Appearance38
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn10, UltraGridColumn9})
        Me.UGAdminRows.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UGAdminRows.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UGAdminRows.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance1.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.BorderColor = System.Drawing.SystemColors.Window
        Me.UGAdminRows.DisplayLayout.GroupByBox.Appearance = Appearance1
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UGAdminRows.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.UGAdminRows.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UGAdminRows.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Me.UGAdminRows.DisplayLayout.MaxColScrollRegions = 1
        Me.UGAdminRows.DisplayLayout.MaxRowScrollRegions = 1
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UGAdminRows.DisplayLayout.Override.ActiveCellAppearance = Appearance39
        Appearance4.BackColor = System.Drawing.SystemColors.Highlight
        Appearance4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UGAdminRows.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.UGAdminRows.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UGAdminRows.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Me.UGAdminRows.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance6.BorderColor = System.Drawing.Color.Silver
        Appearance6.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UGAdminRows.DisplayLayout.Override.CellAppearance = Appearance6
        Me.UGAdminRows.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UGAdminRows.DisplayLayout.Override.CellPadding = 0
        Appearance7.BackColor = System.Drawing.SystemColors.Control
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.UGAdminRows.DisplayLayout.Override.GroupByRowAppearance = Appearance7
        Appearance8.TextHAlignAsString = "Left"
        Me.UGAdminRows.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.UGAdminRows.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Me.UGAdminRows.DisplayLayout.Override.RowAppearance = Appearance9
        Me.UGAdminRows.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[True]
        Me.UGAdminRows.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UGAdminRows.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UGAdminRows.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UGAdminRows.DisplayLayout.Override.TemplateAddRowAppearance = Appearance10
        Me.UGAdminRows.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UGAdminRows.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UGAdminRows.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UGAdminRows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UGAdminRows.Location = New System.Drawing.Point(16, 40)
        Me.UGAdminRows.Name = "UGAdminRows"
        Me.UGAdminRows.Size = New System.Drawing.Size(708, 142)
        Me.UGAdminRows.TabIndex = 54
        Me.UGAdminRows.Text = "UltraGrid1"
        '
        'UBSaveRecords
        '
        Me.UBSaveRecords.Location = New System.Drawing.Point(454, 8)
        Me.UBSaveRecords.Name = "UBSaveRecords"
        Me.UBSaveRecords.Size = New System.Drawing.Size(246, 24)
        Me.UBSaveRecords.TabIndex = 53
        Me.UBSaveRecords.Text = "Save Records For Selected Coin Type"
        '
        'ULAdminFileName
        '
        Me.ULAdminFileName.Location = New System.Drawing.Point(480, 388)
        Me.ULAdminFileName.Name = "ULAdminFileName"
        Me.ULAdminFileName.Size = New System.Drawing.Size(85, 23)
        Me.ULAdminFileName.TabIndex = 52
        Me.ULAdminFileName.Text = "File Name"
        '
        'UTEFileName
        '
        Me.UTEFileName.Location = New System.Drawing.Point(560, 390)
        Me.UTEFileName.Name = "UTEFileName"
        Me.UTEFileName.Size = New System.Drawing.Size(140, 28)
        Me.UTEFileName.TabIndex = 51
        '
        'ULAdminText
        '
        Me.ULAdminText.Location = New System.Drawing.Point(3, 304)
        Me.ULAdminText.Name = "ULAdminText"
        Me.ULAdminText.Size = New System.Drawing.Size(52, 23)
        Me.ULAdminText.TabIndex = 50
        Me.ULAdminText.Text = "Text"
        '
        'UCEGradeCompare
        '
        Me.UCEGradeCompare.DataMember = "Band 0"
        Me.UCEGradeCompare.DataSource = Me.UDSGrades
        Me.UCEGradeCompare.DisplayMember = "Grade"
        Me.UCEGradeCompare.Location = New System.Drawing.Point(126, 271)
        Me.UCEGradeCompare.Name = "UCEGradeCompare"
        Me.UCEGradeCompare.Size = New System.Drawing.Size(185, 28)
        Me.UCEGradeCompare.TabIndex = 49
        '
        'UCEGrade
        '
        Me.UCEGrade.DataMember = "Band 0"
        Me.UCEGrade.DataSource = Me.UDSGrades
        Me.UCEGrade.DisplayMember = "Grade"
        Me.UCEGrade.Location = New System.Drawing.Point(113, 244)
        Me.UCEGrade.Name = "UCEGrade"
        Me.UCEGrade.Size = New System.Drawing.Size(185, 28)
        Me.UCEGrade.TabIndex = 48
        '
        'ULAdminComparison
        '
        Me.ULAdminComparison.Location = New System.Drawing.Point(10, 275)
        Me.ULAdminComparison.Name = "ULAdminComparison"
        Me.ULAdminComparison.Size = New System.Drawing.Size(110, 23)
        Me.ULAdminComparison.TabIndex = 47
        Me.ULAdminComparison.Text = "Comparison Grade"
        '
        'ULAdminGrade
        '
        Me.ULAdminGrade.Location = New System.Drawing.Point(9, 246)
        Me.ULAdminGrade.Name = "ULAdminGrade"
        Me.ULAdminGrade.Size = New System.Drawing.Size(84, 23)
        Me.ULAdminGrade.TabIndex = 46
        Me.ULAdminGrade.Text = "Grade"
        '
        'OptSide
        '
        Me.OptSide.BackColor = System.Drawing.Color.Transparent
        Me.OptSide.BackColorInternal = System.Drawing.Color.Transparent
        Me.OptSide.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem3.DataValue = "0"
        ValueListItem3.DisplayText = "Obverse"
        ValueListItem4.DataValue = "1"
        ValueListItem4.DisplayText = "Reverse"
        ValueListItem5.DataValue = "2"
        ValueListItem5.DisplayText = "-"
        Me.OptSide.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5})
        Me.OptSide.ItemSpacingHorizontal = 3
        Me.OptSide.ItemSpacingVertical = 3
        Me.OptSide.Location = New System.Drawing.Point(560, 332)
        Me.OptSide.Name = "OptSide"
        Me.OptSide.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptSide.Size = New System.Drawing.Size(147, 52)
        Me.OptSide.TabIndex = 45
        '
        'ULAdminType
        '
        Me.ULAdminType.Location = New System.Drawing.Point(469, 310)
        Me.ULAdminType.Name = "ULAdminType"
        Me.ULAdminType.Size = New System.Drawing.Size(85, 23)
        Me.ULAdminType.TabIndex = 21
        Me.ULAdminType.Text = "Record Type"
        '
        'UTERecType
        '
        Me.UTERecType.Location = New System.Drawing.Point(560, 307)
        Me.UTERecType.Name = "UTERecType"
        Me.UTERecType.Size = New System.Drawing.Size(140, 28)
        Me.UTERecType.TabIndex = 20
        '
        'ULAdminTypeDenom
        '
        Me.ULAdminTypeDenom.Location = New System.Drawing.Point(9, 217)
        Me.ULAdminTypeDenom.Name = "ULAdminTypeDenom"
        Me.ULAdminTypeDenom.Size = New System.Drawing.Size(132, 23)
        Me.ULAdminTypeDenom.TabIndex = 19
        Me.ULAdminTypeDenom.Text = "Coin Type Denomination"
        '
        'UTETypeDenom
        '
        Me.UTETypeDenom.Location = New System.Drawing.Point(143, 211)
        Me.UTETypeDenom.Name = "UTETypeDenom"
        Me.UTETypeDenom.Size = New System.Drawing.Size(336, 28)
        Me.UTETypeDenom.TabIndex = 18
        '
        'ULAdminCategory
        '
        Me.ULAdminCategory.Location = New System.Drawing.Point(10, 188)
        Me.ULAdminCategory.Name = "ULAdminCategory"
        Me.ULAdminCategory.Size = New System.Drawing.Size(100, 23)
        Me.ULAdminCategory.TabIndex = 17
        Me.ULAdminCategory.Text = "Category:"
        '
        'UBDeleteRecord
        '
        Me.UBDeleteRecord.Location = New System.Drawing.Point(566, 248)
        Me.UBDeleteRecord.Name = "UBDeleteRecord"
        Me.UBDeleteRecord.Size = New System.Drawing.Size(115, 24)
        Me.UBDeleteRecord.TabIndex = 16
        Me.UBDeleteRecord.Text = "Delete Record"
        '
        'UBAddRecord
        '
        Me.UBAddRecord.Location = New System.Drawing.Point(566, 218)
        Me.UBAddRecord.Name = "UBAddRecord"
        Me.UBAddRecord.Size = New System.Drawing.Size(115, 24)
        Me.UBAddRecord.TabIndex = 15
        Me.UBAddRecord.Text = "Add Record"
        '
        'UBModifyRecord
        '
        Me.UBModifyRecord.Location = New System.Drawing.Point(566, 188)
        Me.UBModifyRecord.Name = "UBModifyRecord"
        Me.UBModifyRecord.Size = New System.Drawing.Size(115, 24)
        Me.UBModifyRecord.TabIndex = 14
        Me.UBModifyRecord.Text = "Modify Record"
        '
        'UBGetRecords
        '
        Me.UBGetRecords.Location = New System.Drawing.Point(16, 8)
        Me.UBGetRecords.Name = "UBGetRecords"
        Me.UBGetRecords.Size = New System.Drawing.Size(246, 24)
        Me.UBGetRecords.TabIndex = 13
        Me.UBGetRecords.Text = "Get Records For Selected Coin Type"
        '
        'UTECategory
        '
        Me.UTECategory.Location = New System.Drawing.Point(143, 184)
        Me.UTECategory.Name = "UTECategory"
        Me.UTECategory.Size = New System.Drawing.Size(304, 28)
        Me.UTECategory.TabIndex = 5
        '
        'UTEGradeText
        '
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Top"
        Me.UTEGradeText.Appearance = Appearance19
        Me.UTEGradeText.Location = New System.Drawing.Point(55, 307)
        Me.UTEGradeText.Multiline = True
        Me.UTEGradeText.Name = "UTEGradeText"
        Me.UTEGradeText.Size = New System.Drawing.Size(392, 113)
        Me.UTEGradeText.TabIndex = 0
        '
        'UTabGalLeft
        '
        Me.UTabGalLeft.Controls.Add(Me.UTPSharedControls)
        Me.UTabGalLeft.Controls.Add(Me.UTPCompare)
        Me.UTabGalLeft.Controls.Add(Me.UTPSelectedGrade)
        Me.UTabGalLeft.Controls.Add(Me.UltraTabPageControl1)
        Me.UTabGalLeft.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UTabGalLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UTabGalLeft.Location = New System.Drawing.Point(3, 402)
        Me.UTabGalLeft.Name = "UTabGalLeft"
        Me.UTabGalLeft.SharedControlsPage = Me.UTPSharedControls
        Me.UTabGalLeft.Size = New System.Drawing.Size(1002, 153)
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UTabGalLeft.TabHeaderAreaAppearance = Appearance24
        Me.UTabGalLeft.TabIndex = 44
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab1.Appearance = Appearance22
        UltraTab1.TabPage = Me.UTPCompare
        UltraTab1.Text = "Comparison of Adjacent Grade"
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab2.Appearance = Appearance21
        UltraTab2.TabPage = Me.UTPSelectedGrade
        UltraTab2.Text = "Higher Standard"
        Appearance20.BackColor = System.Drawing.Color.Transparent
        UltraTab3.Appearance = Appearance20
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Lower Standard"
        Me.UTabGalLeft.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.UTabGalLeft.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UTPSharedControls
        '
        Me.UTPSharedControls.Location = New System.Drawing.Point(-10000, -10000)
        Me.UTPSharedControls.Name = "UTPSharedControls"
        Me.UTPSharedControls.Size = New System.Drawing.Size(998, 124)
        '
        'UPBGalLeft
        '
        Me.UPBGalLeft.BorderShadowColor = System.Drawing.Color.Empty
        Me.UPBGalLeft.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dashed
        Me.UPBGalLeft.DrawBorderShadow = True
        Me.UPBGalLeft.Location = New System.Drawing.Point(12, 19)
        Me.UPBGalLeft.Name = "UPBGalLeft"
        Me.UPBGalLeft.ScaleImage = Infragistics.Win.ScaleImage.Always
        Me.UPBGalLeft.Size = New System.Drawing.Size(377, 377)
        Me.UPBGalLeft.TabIndex = 27
        '
        'UDSTypeConversion
        '
        Me.UDSTypeConversion.Band.Columns.AddRange(New Object() {UltraDataColumn12, UltraDataColumn13, UltraDataColumn14, UltraDataColumn15})
        Me.UDSTypeConversion.Rows.AddRange(New Object() {
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "8", "Grader1Type", "_oha5", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Flowing Hair"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "9", "Grader1Type", "_auic", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "40", "Grader1Type", "qee91", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Quarter-Seated"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "42", "Grader1Type", "hly91", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Half-Dollar-Seated"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "45", "Grader1Type", "_aity", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Dollar-Seated"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "48", "Grader1Type", "t__73", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Three-Cent-Silver"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "51", "Grader1Type", "_lnss", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "Three-Dollar-Princess"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "52", "Grader1Type", "s__58", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Cent-Fly"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "54", "Grader1Type", "s__09", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Cent-Indian"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "55", "Grader1Type", "te873", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Two-Cent"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "56", "Grader1Type", "t__89", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Three-Cent-Nickel"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "57", "Grader1Type", "nll83", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Nickel-Shield"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "58", "Grader1Type", "_adde", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Dollar-Trade"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "59", "Grader1Type", "ty_nt", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Twenty-Cent"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "60", "Grader1Type", "_rgan", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "dollar-morgan"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "61", "Grader1Type", "nlr12", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Nickel-Liberty"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "62", "Grader1Type", "db_16", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Dime-Barber"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "63", "Grader1Type", "qeber", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Quarter-Barber"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "64", "Grader1Type", "hb_15", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Half- Dollar-Barber"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "70", "Grader1Type", "s__te", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Cent-Wheat"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "71", "Grader1Type", "nla38", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Nickel-Buffalo"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "72", "Grader1Type", "dmy45", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Dime-Mercury"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "73", "Grader1Type", "qenv2", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Quarter-Standing"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "74", "Grader1Type", "hwgty", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Half-Dollar-Walking"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "75", "Grader1Type", "qenv2", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Quarter-Standing"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "76", "Grader1Type", "_acce", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "dollar-peace"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "77", "Grader1Type", "qehon", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Quarter-Washington"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "78", "Grader1Type", "nlete", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Nickel-Jeff"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "79", "Grader1Type", "drete", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Dime-Roos"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "80", "Grader1Type", "hfiin", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Half-Dollar-Fran"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "81", "Grader1Type", "s__te", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Cent-Memorial"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "82", "Grader1Type", "hkydy", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Half- Dollar-Kennedy"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "83", "Grader1Type", "_seer", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Dollar-Eisen"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "84", "Grader1Type", "_ayny", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Dollar-sba"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "39", "Grader1Type", "dsb59", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Dime-Seated"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "38", "Grader1Type", "dsb91", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Dime-Seated"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "37", "Grader1Type", "_brht", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Dollar-Gobrecht"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "18", "Grader1Type", "_aua8", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "91", "Grader1Type", "hc193", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Liberty Cap"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "92", "Grader1Type", "hc108", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "93", "Grader1Type", "hc136", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Classic Head"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "94", "Grader1Type", "hc157", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Braided Hair"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "95", "Grader1Type", "l__in", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Flowing Hair"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "96", "Grader1Type", "l__th", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Flowing Hair"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "97", "Grader1Type", "lcl96", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Liberty Cap"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "98", "Grader1Type", "lcd07", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "99", "Grader1Type", "lcc14", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Classic Head"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "100", "Grader1Type", "lcc35", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Matron Head"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "101", "Grader1Type", "lcb57", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Braided Hair"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "102", "Grader1Type", "hdlir", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Flowing Hair"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "103", "Grader1Type", "hdrst", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "104", "Grader1Type", "hdast", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Capped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "105", "Grader1Type", "hdi59", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Half-Dime-Seated"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "106", "Grader1Type", "dd_97", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "107", "Grader1Type", "dc_37", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Capped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "108", "Grader1Type", "hfga5", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Flowing Hair"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "109", "Grader1Type", "hd_07", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "110", "Grader1Type", "hc_36", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Capped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "111", "Grader1Type", "hc_39", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Capped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "112", "Grader1Type", "_lee1", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold dollar-t1"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "113", "Grader1Type", "_lee3", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold dollar-t3"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "114", "Grader1Type", "_lp07", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold quarter eagle-capped"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "115", "Grader1Type", "_lp34", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold quarter eagle-capped head"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "116", "Grader1Type", "_ls39", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold quarter eagle-classic"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "117", "Grader1Type", "_lo07", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold quarter eagle-liberty"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "118", "Grader1Type", "_li29", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold quarter eagle-indian"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "119", "Grader1Type", "_llle", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold half eagle-capped"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "120", "Grader1Type", "_lg95", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold half eagle-capped"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "133", "Grader1Type", "hc197", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Liberty Cap"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "134", "Grader1Type", "hdele", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "135", "Grader1Type", "hdi73", "Grader2Cat", "Collector Coins 1850-1964", "Grader2Type", "Half Dime-Seated"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "136", "Grader1Type", "dhi07", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "137", "Grader1Type", "_lee2", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold dollar-t2"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "121", "Grader1Type", "_lp34", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold half eagle-capped"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "122", "Grader1Type", "_ls38", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold half eagle-classic"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "123", "Grader1Type", "_loet", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold half eagle-coroonet"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "124", "Grader1Type", "_lian", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold Half Eagle-Indian"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "125", "Grader1Type", "_oale", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold eagle-capped"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "126", "Grader1Type", "_oret", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold eagle-coronet"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "127", "Grader1Type", "_odan", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold eagle-Indian"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "128", "Grader1Type", "_obty", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "gold20-liberty"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "129", "Grader1Type", "_o_ns", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "Gold20-saint"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "130", "Grader1Type", "qep96", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "131", "Grader1Type", "qep28", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Capped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "138", "Grader1Type", "_orle", "Grader2Cat", "Gold Coins - 1793-1933", "Grader2Type", "Eagle-Capped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "139", "Grader1Type", "qea07", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Draped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "140", "Grader1Type", "qep38", "Grader2Cat", "Early Coin Designs (1793-1850)", "Grader2Type", "Des-Capped Bust"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "81", "Grader1Type", "s__te", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Cent-Memorial"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "89", "Grader1Type", "quass", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Quarter-State"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "94", "Grader1Type", "quatt", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Quarter-Terr"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "95", "Grader1Type", "quanp", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Quarter-atb"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "90", "Grader1Type", "dolsa", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Dollar-Sacag"}),
            New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"AbbrNumber", "91", "Grader1Type", "dolps", "Grader2Cat", "Modern Coins - Post 1964 designs", "Grader2Type", "Dollar-Pres"})})
        '
        'DisplayGradeII
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(1008, 714)
        Me.Controls.Add(Me.UGBGrading)
        Me.Controls.Add(Me.UGBSelect)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "DisplayGradeII"
        Me.Text = "Grading AssistantII"
        Me.UTPCompare.ResumeLayout(False)
        Me.UTPSelectedGrade.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.UGBSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UGBSelect.ResumeLayout(False)
        CType(Me.UOptSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UEGBCoinType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UEGBCoinType.ResumeLayout(False)
        Me.UEGSelectCategoryType.ResumeLayout(False)
        CType(Me.UltraTree1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UGBImageStrip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UGBImageStrip.ResumeLayout(False)
        CType(Me.UDSGradeInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UDSGrades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UGBGrading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UGBGrading.ResumeLayout(False)
        CType(Me.UEGBAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UEGBAdmin.ResumeLayout(False)
        Me.UGBAdmin.ResumeLayout(False)
        Me.UGBAdmin.PerformLayout()
        CType(Me.UGAdminRows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTEFileName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UCEGradeCompare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UCEGrade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTERecType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTETypeDenom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTECategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTEGradeText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTabGalLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UTabGalLeft.ResumeLayout(False)
        CType(Me.UDSTypeConversion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
