Namespace Global.DisplayWin
    ''' <summary>
    ''' The base window of the program's displays. The caller sets MainDir, the data folder ending in
    ''' its path separator, before it shows the window.
    ''' </summary>
    Public Class DisplayWin
        Inherits System.Windows.Forms.Form

        Public Property MainDir() As String
    End Class
End Namespace
