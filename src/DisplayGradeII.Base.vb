Imports DisplayWin
Imports ErrorMsg
Imports GradeText

Imports Infragistics.Win.UltraWinTree
Imports Database

Partial Public Class DisplayGradeII
    Inherits DisplayWin.DisplayWin

#Region " Windows Form Designer generated code "

#End Region


End Class
