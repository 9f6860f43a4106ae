' Stand-in for the Janus.Windows.UI controls: the enums and the tab control that the plug-in's
' designers use, built on System.Windows.Forms.

Namespace Janus.Windows.UI

    Public Enum Office2007ColorScheme
        Silver
        Black
        Blue
    End Enum

    Public Enum VisualStyle
        Office2007
    End Enum

End Namespace

Namespace Janus.Windows.UI.Dock

    Public Enum PanelVisualStyle
        Office2007
    End Enum

End Namespace

Namespace Janus.Windows.UI.Tab

    Public Enum TabVisualStyle
        Office2003
    End Enum

    Public Class TabEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' One page of a UITab. Only the selected page is shown, filling the tab.
    ''' </summary>
    Public Class UITabPage
        Inherits Panel
    End Class

    Public Class UITabPageCollection
        Inherits Collections.ObjectModel.Collection(Of UITabPage)

        Private ReadOnly Owner As UITab

        Friend Sub New(ByVal Owner As UITab)
            Me.Owner = Owner
        End Sub

        Public Sub AddRange(ByVal Pages() As UITabPage)
            For Each Page As UITabPage In Pages
                Add(Page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UITabPage)
            MyBase.InsertItem(index, item)
            Owner.AddPage(item)
        End Sub
    End Class

    ''' <summary>
    ''' The tab control. The first page added is selected; each change of the selected page
    ''' raises SelectedTabChanged.
    ''' </summary>
    Public Class UITab
        Inherits Control
        Implements ISupportInitialize

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As TabEventArgs)

        Private ReadOnly Pages As UITabPageCollection
        Private Selected As UITabPage

        ''' <summary>
        ''' ShowTabs is only held: this stub draws no tab headers and shows just the selected page,
        ''' whereas the Janus UITab shows its tabs when ShowTabs is True.
        ''' </summary>
        Public Property ShowTabs As Boolean = True
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property VisualStyle As TabVisualStyle

        Public Sub New()
            Pages = New UITabPageCollection(Me)
        End Sub

        Public ReadOnly Property TabPages As UITabPageCollection
            Get
                Return Pages
            End Get
        End Property

        Public Property SelectedTab As UITabPage
            Get
                Return Selected
            End Get
            Set(ByVal value As UITabPage)
                If value Is Selected Then Exit Property
                Selected = value
                For Each Page As UITabPage In Pages
                    Page.Visible = Page Is value
                Next
                OnSelectedTabChanged(New TabEventArgs)
            End Set
        End Property

        Protected Overridable Sub OnSelectedTabChanged(ByVal e As TabEventArgs)
            RaiseEvent SelectedTabChanged(Me, e)
        End Sub

        Friend Sub AddPage(ByVal Page As UITabPage)
            Page.Dock = DockStyle.Fill
            Page.Visible = False
            Controls.Add(Page)
            If Selected Is Nothing Then SelectedTab = Page
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
