' Stand-in for the Janus.Windows.EditControls combo box, built on System.Windows.Forms.ComboBox.

Namespace Janus.Windows.EditControls

    Public Enum ComboStyle
        Combo
        DropDownList
    End Enum

    Public Enum ImageHorizontalAlignment
        Near
        Center
        Far
    End Enum

    Public Enum ImageVerticalAlignment
        Top = 1
        Bottom = 2
        Middle = 4
    End Enum

    ''' <summary>
    ''' One choice of a UIComboBox: Text is shown, Value is what SelectedValue gives.
    ''' </summary>
    Public Class UIComboBoxItem
        Public Property Text As String
        Public Property Value As Object

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class UIComboBoxItemCollection
        Implements IEnumerable

        Private ReadOnly Owner As UIComboBox

        Friend Sub New(ByVal Owner As UIComboBox)
            Me.Owner = Owner
        End Sub

        Public Sub Add(ByVal Text As String, ByVal Value As Object)
            Owner.BaseItems.Add(New UIComboBoxItem With {.Text = Text, .Value = Value})
        End Sub

        ''' <summary>
        ''' Removes every item and the selection, without raising SelectedValueChanged.
        ''' </summary>
        Public Sub Clear()
            Owner.ClearItems()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Owner.BaseItems.GetEnumerator()
        End Function
    End Class

    Public Class UIComboBox
        Inherits ComboBox

        ''' <summary>
        ''' Raised when the selected item's Value changes.
        ''' </summary>
        Public Shadows Event SelectedValueChanged As EventHandler

        Private ReadOnly ItemCollection As UIComboBoxItemCollection
        Private LastValue As Object
        Private Clearing As Boolean
        Private Style As ComboStyle

        ''' <summary>
        ''' These two properties are only held and change nothing in how the box is drawn, whereas
        ''' in the Janus UIComboBox they set its look.
        ''' </summary>
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Sub New()
            ItemCollection = New UIComboBoxItemCollection(Me)
        End Sub

        Public Shadows ReadOnly Property Items As UIComboBoxItemCollection
            Get
                Return ItemCollection
            End Get
        End Property

        Friend ReadOnly Property BaseItems As ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property

        Public Property ComboStyle As ComboStyle
            Get
                Return Style
            End Get
            Set(ByVal value As ComboStyle)
                Style = value
                DropDownStyle = If(value = ComboStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Shadows Property SelectedValue As Object
            Get
                Dim Item As UIComboBoxItem = TryCast(SelectedItem, UIComboBoxItem)
                If Item Is Nothing Then Return Nothing
                Return Item.Value
            End Get
            Set(ByVal value As Object)
                SelectedIndex = IndexOf(Function(Item) value IsNot Nothing AndAlso Object.Equals(Item.Value, value))
            End Set
        End Property

        ''' <summary>
        ''' Setting the text selects the item with that text.
        ''' </summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Dim Index As Integer = IndexOf(Function(Item) Item.Text = value)
                If Index >= 0 OrElse Style = ComboStyle.DropDownList Then
                    SelectedIndex = Index
                Else
                    MyBase.Text = value
                End If
            End Set
        End Property

        Private Function IndexOf(ByVal Match As Func(Of UIComboBoxItem, Boolean)) As Integer
            For i As Integer = 0 To MyBase.Items.Count - 1
                If Match(DirectCast(MyBase.Items(i), UIComboBoxItem)) Then Return i
            Next
            Return -1
        End Function

        Friend Sub ClearItems()
            Clearing = True
            Try
                SelectedIndex = -1
                MyBase.Items.Clear()
                LastValue = Nothing
            Finally
                Clearing = False
            End Try
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Clearing Then Exit Sub
            Dim Value As Object = SelectedValue
            If Object.Equals(Value, LastValue) Then Exit Sub
            LastValue = Value
            RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
