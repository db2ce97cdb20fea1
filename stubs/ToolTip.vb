' Stand-in for the Infragistics controls: the tooltips of Infragistics.Win.UltraWinToolTip, shown
' with a WinForms ToolTip.
Namespace Infragistics.Win.UltraWinToolTip

    Public Class UltraToolTipManager
        Inherits Component

        Private ReadOnly _toolTip As New ToolTip

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ContainingControl As ContainerControl

        ' The title goes on the first line, above the text.
        Public Sub SetUltraToolTip(control As Control, info As UltraToolTipInfo)
            _toolTip.SetToolTip(control, If(String.IsNullOrEmpty(info.ToolTipTitle), "", info.ToolTipTitle & Environment.NewLine) & info.ToolTipText)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _toolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class UltraToolTipInfo
        Public Sub New(toolTipText As String, image As ToolTipImage, toolTipTitle As String, enabled As DefaultableBoolean)
            Me.ToolTipText = toolTipText
            Me.ToolTipTitle = toolTipTitle
        End Sub

        Public Property ToolTipText As String
        Public Property ToolTipTitle As String
    End Class

End Namespace
