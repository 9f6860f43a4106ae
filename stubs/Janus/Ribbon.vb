' Stand-in for the Janus.Windows.Ribbon parts that the plug-in's forms use: the form adorner,
' the status bar and its label command.

Namespace Janus.Windows.Ribbon

    Public Enum Office2007ColorScheme
        Black
        Silver
    End Enum

    ''' <summary>
    ''' Gives a form the Office look in the real controls; here it only holds its settings.
    ''' </summary>
    Public Class OfficeFormAdorner
        Inherits Component
        Implements ISupportInitialize

        Public Property Form As Form
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As Color

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CommandBase
        Inherits Component

        Public Property Key As String
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class SuperTipSettings
        Public Property ImageListProvider As Object
    End Class

    Public Class LabelCommand
        Inherits CommandBase

        Public ReadOnly Property SuperTipSettings As New SuperTipSettings
    End Class

    Public Class SuperTipComponent
        Public Property AutoPopDelay As Integer
        Public Property ImageList As ImageList
    End Class

    ''' <summary>
    ''' A status bar along the bottom of its container that shows the Text of its left panel
    ''' commands.
    ''' </summary>
    Public Class RibbonStatusBar
        Inherits Control

        Public ReadOnly Property LeftPanelCommands As New List(Of CommandBase)
        Public ReadOnly Property SuperTipComponent As New SuperTipComponent
        Public Property ImageSize As Size
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As Color
        Public Property ShowToolTips As Boolean
        Public Property UseCompatibleTextRendering As Boolean

        Public Sub New()
            Dock = DockStyle.Bottom
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Texts As New List(Of String)
            For Each Command As CommandBase In LeftPanelCommands
                Texts.Add(Command.Text)
            Next
            TextRenderer.DrawText(e.Graphics, String.Join(" ", Texts), Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace
