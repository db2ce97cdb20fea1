' Stand-in for the Infragistics controls: labels, buttons, group boxes and the popup container
' of Infragistics.Win.Misc, built on plain Windows Forms controls.
Namespace Infragistics.Win.Misc

    Public Enum GroupBoxBorderStyle
        None
    End Enum

    ''' <summary>A plain label; Appearance and BackColorInternal are only held.</summary>
    Public Class UltraLabel
        Inherits Label

        Public Property Appearance As Infragistics.Win.Appearance
        Public Property BackColorInternal As Color
    End Class

    ''' <summary>A plain button.</summary>
    Public Class UltraButton
        Inherits Button
    End Class

    ''' <summary>A plain group box; Appearance and BorderStyle are only held.</summary>
    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property Appearance As Infragistics.Win.Appearance
        Public Property BorderStyle As GroupBoxBorderStyle

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    ''' <summary>
    ''' A framed panel with a header button on top showing the Text; clicking the header flips
    ''' Expanded. Expanded, it takes ExpandedSize and shows its panels; collapsed, only the header.
    ''' </summary>
    Public Class UltraExpandableGroupBox
        Inherits Panel
        Implements ISupportInitialize

        Friend ReadOnly Header As New Button
        Private _expanded As Boolean = True
        Private _expandedSize As Size

        Public Sub New()
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Header.Dock = DockStyle.Top
            Header.TextAlign = ContentAlignment.MiddleLeft
            AddHandler Header.Click, Sub() Expanded = Not Expanded
            Controls.Add(Header)
        End Sub

        Public Property BackColorInternal As Color

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                For Each c As Control In Controls
                    If c IsNot Header Then c.Visible = value
                Next
                If Not value Then
                    Height = Header.Height + 2
                ElseIf Not _expandedSize.IsEmpty Then
                    Size = _expandedSize
                End If
            End Set
        End Property

        Public Property ExpandedSize As Size
            Get
                Return _expandedSize
            End Get
            Set(value As Size)
                _expandedSize = value
                If _expanded Then Size = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Header.Text = Text
        End Sub

        ' The header is kept last among the children so that docking places it first, at the top.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot Header Then Header.SendToBack()
        End Sub

        ' When the window is scaled, the size to expand to is scaled with it.
        Protected Overrides Sub ScaleCore(dx As Single, dy As Single)
            MyBase.ScaleCore(dx, dy)
            _expandedSize = New Size(CInt(_expandedSize.Width * dx), CInt(_expandedSize.Height * dy))
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            Header.Height = Header.Font.Height + 10
            MyBase.OnLayout(e)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    ''' <summary>The content of an expandable group box; it fills the space below the header.</summary>
    Public Class UltraExpandableGroupBoxPanel
        Inherits Panel

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    ''' <summary>A component that only holds its drop-down size.</summary>
    Public Class UltraPopupControlContainer
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property PreferredDropDownSize As Size
    End Class

End Namespace
