Namespace Global.ErrorMsg
    ''' <summary>
    ''' The program's error box: tells the user of an error by its number.
    ''' </summary>
    Public Class ErrorMsg
        ''' <summary>
        ''' MsgType 1 is an error; any other type is shown as a warning.
        ''' </summary>
        Public Sub DisplayMsg(ByVal MsgNum As Short, ByVal MsgType As Short)
            Dim Icon As MessageBoxIcon = MessageBoxIcon.Warning
            If MsgType = 1 Then Icon = MessageBoxIcon.Error
            Dim Texts() As String = {"", "the grade-text database could not be opened.", "the window could not arrange its pictures."}
            MessageBox.Show("Error " & MsgNum & ": " & Texts(MsgNum), "Grading Assistant", MessageBoxButtons.OK, Icon)
        End Sub
    End Class
End Namespace
