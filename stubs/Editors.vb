' Stand-in for the Infragistics controls: the editors of Infragistics.Win.UltraWinEditors, built
' on plain Windows Forms controls.
Namespace Infragistics.Win.UltraWinEditors

    ''' <summary>
    ''' A picture box whose Image is an Object: an Image is shown scaled to fit, anything else
    ''' leaves it blank. The getter returns what was set.
    ''' </summary>
    Public Class UltraPictureBox
        Inherits PictureBox

        Private _image As Object
        Private _borderStyle As UIElementBorderStyle

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        Public Shadows Property Image As Object
            Get
                Return _image
            End Get
            Set(value As Object)
                _image = value
                MyBase.Image = TryCast(value, System.Drawing.Image)
            End Set
        End Property

        Public Shadows Property BorderStyle As UIElementBorderStyle
            Get
                Return _borderStyle
            End Get
            Set(value As UIElementBorderStyle)
                _borderStyle = value
                MyBase.BorderStyle = If(value = UIElementBorderStyle.None, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Property BorderShadowColor As Color
        Public Property DrawBorderShadow As Boolean
        Public Property ScaleImage As ScaleImage
    End Class

    ''' <summary>
    ''' One radio button per item. Value is the checked item's DataValue (Nothing when none is
    ''' checked); ValueChanged is raised whenever the checked item changes.
    ''' </summary>
    Public Class UltraOptionSet
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _checkedIndex As Integer = -1
        Private _updating As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Items = New ValueListItemsCollection(AddressOf MakeButtons)
        End Sub

        Public ReadOnly Property Items As ValueListItemsCollection
        Public Property BackColorInternal As Color
        Public Property BorderStyle As UIElementBorderStyle

        Public Property ItemSpacingVertical As Integer
        Public Property ItemSpacingHorizontal As Integer

        Public Property CheckedIndex As Integer
            Get
                Return _checkedIndex
            End Get
            Set(value As Integer)
                If value = _checkedIndex Then Return
                _checkedIndex = value
                _updating = True
                For i As Integer = 0 To _buttons.Count - 1
                    _buttons(i).Checked = (i = value)
                Next
                _updating = False
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' Values are compared as text, so 0 finds the item whose DataValue is "0".
        Public Property Value As Object
            Get
                If _checkedIndex < 0 Then Return Nothing
                Return Items.List(_checkedIndex).DataValue
            End Get
            Set(value As Object)
                Dim found As Integer = -1
                For i As Integer = 0 To Items.List.Count - 1
                    If value IsNot Nothing AndAlso CStr(Items.List(i).DataValue) = CStr(value) Then
                        found = i
                        Exit For
                    End If
                Next
                CheckedIndex = found
            End Set
        End Property

        Private Sub MakeButtons()
            For Each b As RadioButton In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For i As Integer = 0 To Items.List.Count - 1
                Dim b As New RadioButton With {.Text = Items.List(i).DisplayText, .AutoSize = True, .Checked = (i = _checkedIndex)}
                Dim index As Integer = i
                AddHandler b.CheckedChanged, Sub()
                                                 If Not _updating AndAlso b.Checked Then CheckedIndex = index
                                             End Sub
                _buttons.Add(b)
                Controls.Add(b)
            Next
            PerformLayout()
        End Sub

        ' Items go down a column and start a new column when the next one would not fit.
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim x As Integer = 0
            Dim y As Integer = 0
            Dim columnWidth As Integer = 0
            For Each b As RadioButton In _buttons
                If y > 0 AndAlso y + b.Height > ClientSize.Height Then
                    x += columnWidth + ItemSpacingHorizontal
                    y = 0
                    columnWidth = 0
                End If
                b.Location = New Point(x, y)
                y += b.Height + ItemSpacingVertical
                columnWidth = Math.Max(columnWidth, b.Width)
            Next
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    ''' <summary>A text box; Appearance is only held.</summary>
    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        Public Property Appearance As Infragistics.Win.Appearance

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    ''' <summary>
    ''' An editable drop-down listing the DisplayMember column of its data source; any text may
    ''' be typed or set.
    ''' </summary>
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize

        Private _dataSource As Object

        Public Property DataMember As String

        ' Each editor gets its own view of the table, so two editors on one source do not move
        ' together.
        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Dim source = TryCast(value, UltraWinDataSource.UltraDataSource)
                MyBase.DataSource = If(source Is Nothing, value, New DataView(source.Table))
            End Set
        End Property

        ' Binding picks the first item; the editor starts empty instead.
        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            SelectedIndex = -1
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

End Namespace
