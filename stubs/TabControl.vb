' Stand-in for the Infragistics controls: the tab control of Infragistics.Win.UltraWinTabControl,
' a WinForms TabControl hosted in a plain control; each UltraTab owns one TabPage that shows its
' UltraTabPageControl.
Namespace Infragistics.Win.UltraWinTabControl

    ''' <summary>
    ''' ViewStyle, TabHeaderAreaAppearance and SharedControlsPage are only held in this stub, while
    ''' the real control draws its tabs by them and shows the shared page's controls on every tab.
    ''' </summary>
    Public Enum ViewStyle
        Office2003
    End Enum

    Public Class UltraTabControl
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly View As New TabControl

        Public Sub New()
            View.Dock = DockStyle.Fill
            Controls.Add(View)
            Tabs = New UltraTabsCollection(View)
        End Sub

        Public ReadOnly Property Tabs As UltraTabsCollection
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        Public Property TabHeaderAreaAppearance As Infragistics.Win.Appearance
        Public Property ViewStyle As ViewStyle

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class UltraTabsCollection
        Private ReadOnly _view As TabControl
        Private ReadOnly _tabs As New List(Of UltraTab)

        Friend Sub New(view As TabControl)
            _view = view
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As UltraTab
            Get
                Return _tabs(index)
            End Get
        End Property

        Public Sub AddRange(tabs As UltraTab())
            For Each tab As UltraTab In tabs
                _tabs.Add(tab)
                _view.TabPages.Add(tab.View)
            Next
        End Sub
    End Class

    Public Class UltraTab
        Friend ReadOnly View As New TabPage
        Private _tabPage As UltraTabPageControl

        Public Property Appearance As Infragistics.Win.Appearance

        Public Property Text As String
            Get
                Return View.Text
            End Get
            Set(value As String)
                View.Text = value
            End Set
        End Property

        Public Property TabPage As UltraTabPageControl
            Get
                Return _tabPage
            End Get
            Set(value As UltraTabPageControl)
                _tabPage = value
                value.Dock = DockStyle.Fill
                View.Controls.Add(value)
            End Set
        End Property
    End Class

    Public Class UltraTabPageControl
        Inherits Panel
    End Class

    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

End Namespace
