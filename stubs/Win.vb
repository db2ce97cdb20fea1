' Stand-in for the Infragistics controls: the shared types of Infragistics.Win.
Namespace Infragistics.Win

    ''' <summary>Look of an element. The stand-in only holds what the designer sets.</summary>
    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property TextTrimming As TextTrimming
        Public Property TextHAlignAsString As String
        Public Property TextVAlignAsString As String
    End Class

    ''' <summary>One choice of an option set: the value it stands for and the text it shows.</summary>
    Public Class ValueListItem
        Public Property DataValue As Object
        Public Property DisplayText As String
    End Class

    ''' <summary>The items of an option set; the owner is told when they change.</summary>
    Public Class ValueListItemsCollection
        Friend ReadOnly List As New List(Of ValueListItem)
        Private ReadOnly _changed As Action

        Friend Sub New(changed As Action)
            _changed = changed
        End Sub

        Public Sub AddRange(items As ValueListItem())
            List.AddRange(items)
            _changed()
        End Sub
    End Class

    Public Enum UIElementBorderStyle
        None
        Solid
        Dashed
        Dotted
        InsetSoft
    End Enum

    Public Enum GradientStyle
        Vertical
        Horizontal
    End Enum

    Public Enum GradientAlignment
        Element
    End Enum

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum ToolTipImage
        [Default]
    End Enum

    Public Enum ScaleImage
        Always
    End Enum

    Public Enum TextTrimming
        EllipsisCharacter
    End Enum

    Public Enum HeaderStyle
        WindowsXPCommand
    End Enum

End Namespace
