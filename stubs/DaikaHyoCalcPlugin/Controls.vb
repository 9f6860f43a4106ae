' Stand-ins for the host SDK's controls, built on the Janus stand-ins and System.Windows.Forms.
' The Message members are where the real controls take their status bar text from; here they
' only hold it.

Public Class ucButton
    Inherits Button

    Private ButtonIcon As Icon

    Public Property DualText As String
    Public Property DualTextFont As Font
    Public Property DualTextLocation As Point
    ''' <summary>
    ''' A filler button: clicking it does nothing.
    ''' </summary>
    Public Property DummyButton As Boolean
    Public Property ImageSize As Size = New Size(32, 32)
    Public Property ImageHorizontalAlignment As Janus.Windows.EditControls.ImageHorizontalAlignment
    Public Property ImageVerticalAlignment As Janus.Windows.EditControls.ImageVerticalAlignment
    Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
    Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    Public Property Message As String
    Public Property MessageLabelCommand As Janus.Windows.Ribbon.LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel

    Public Sub New()
        TextImageRelation = TextImageRelation.ImageAboveText
    End Sub

    ''' <summary>
    ''' The icon shown on the button, at ImageSize.
    ''' </summary>
    Public Property Icon As Icon
        Get
            Return ButtonIcon
        End Get
        Set(ByVal value As Icon)
            ButtonIcon = value
            Image = If(value Is Nothing, Nothing, New Bitmap(value.ToBitmap, ImageSize))
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        If DummyButton Then Exit Sub
        MyBase.OnClick(e)
    End Sub
End Class

Public Class ucComboBox
    Inherits Janus.Windows.EditControls.UIComboBox

    ''' <summary>
    ''' What entering the box does to its text.
    ''' </summary>
    Public Enum Action
        SelectAll
        DoNothing
    End Enum

    Public Property ForcusAction As Action
    Public Property Initialize As Boolean
    Public Property Message As String
    Public Property MessageLabelCommand As Janus.Windows.Ribbon.LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel

    ''' <summary>
    ''' Selects the first item, if there is one.
    ''' </summary>
    Public Sub SelectStdItem()
        If DirectCast(Me, ComboBox).Items.Count > 0 Then SelectedIndex = 0
    End Sub

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        MyBase.OnEnter(e)
        If ForcusAction = Action.SelectAll Then SelectAll()
    End Sub
End Class

''' <summary>
''' A box for a number. Value is shown as the text, and what the user types is read back into it.
''' </summary>
Public Class ucNumericEditBox
    Inherits TextBox

    Public Enum Action
        SelectAll
        DoNothing
    End Enum

    Public Event ValueChanged As EventHandler

    Private NumericValue As Decimal

    Public Property ForcusAction As Action
    Public Property SkipByLength As Boolean
    Public Property Office2007ColorScheme As Janus.Windows.GridEX.Office2007ColorScheme
    Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle
    Public Property Message As String
    Public Property MessageLabelCommand As Janus.Windows.Ribbon.LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel

    Public Sub New()
        TextAlign = HorizontalAlignment.Right
        MyBase.Text = NumericValue.ToString
    End Sub

    ''' <summary>
    ''' Nothing (or DBNull) is taken as 0. A value is shown as the text, and the text read back
    ''' gives the value, so both go through OnTextChanged.
    ''' </summary>
    Public Property Value As Object
        Get
            Return NumericValue
        End Get
        Set(ByVal value As Object)
            MyBase.Text = If(value Is Nothing OrElse IsDBNull(value), 0D, CDec(value)).ToString
        End Set
    End Property

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        Dim Typed As Decimal
        If Not Decimal.TryParse(Text, Typed) Then Typed = 0
        If Typed = NumericValue Then Exit Sub
        NumericValue = Typed
        RaiseEvent ValueChanged(Me, EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        MyBase.OnEnter(e)
        If ForcusAction = Action.SelectAll Then SelectAll()
    End Sub
End Class

Public Class ucGridEx
    Inherits Janus.Windows.GridEX.GridEX

    ''' <summary>
    ''' Raised when an existing row is double-clicked.
    ''' </summary>
    Public Event EditExistingRow As EventHandler

    Private SortColumn As String = ""

    Public Property CtrlColumn As Object
    Public Property DataFont As Font
    Public Property HeaderFont As Font
    Public Property HeaderPrint As Boolean
    Public Property LeftMargin As Single
    Public Property TopMargin As Single
    Public Property PrintHeight As Single
    Public Property PrintWidth As Single
    Public Property TagCount As Integer
    Public Property TagLine As Boolean
    Public Property Message As String
    Public Property MessageLabelCommand As Janus.Windows.Ribbon.LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel

    Public Property RowHeight As Integer

    ''' <summary>
    ''' The column whose order the rows are shown in, when the bound table has it.
    ''' </summary>
    Public Property SortID As String
        Get
            Return SortColumn
        End Get
        Set(ByVal value As String)
            SortColumn = If(value, "")
            SortView()
        End Set
    End Property

    Private ReadOnly Property View As DataView
        Get
            Return TryCast(DirectCast(Me, DataGridView).DataSource, DataView)
        End Get
    End Property

    Private Sub SortView()
        If View Is Nothing OrElse Not View.Table.Columns.Contains(SortColumn) Then Exit Sub
        View.Sort = View.Table.Columns(SortColumn).ColumnName
    End Sub

    Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
        SortView()
        MyBase.OnDataSourceChanged(e)
    End Sub

    ''' <summary>
    ''' Swaps the current row's SortID value with the row before it in SortID order.
    ''' </summary>
    Public Sub UpRowBySortID()
        SwapSortID(-1)
    End Sub

    ''' <summary>
    ''' Swaps the current row's SortID value with the row after it in SortID order.
    ''' </summary>
    Public Sub DownRowBySortID()
        SwapSortID(1)
    End Sub

    Private Sub SwapSortID(ByVal Offset As Integer)
        If CurrentRow Is Nothing OrElse View Is Nothing OrElse Not View.Table.Columns.Contains(SortColumn) Then Exit Sub
        Dim Ordered() As DataRow = View.Table.Select(Nothing, View.Table.Columns(SortColumn).ColumnName)
        Dim Current As DataRow = DirectCast(CurrentRow.DataBoundItem, DataRowView).Row
        Dim Other As Integer = Array.IndexOf(Ordered, Current) + Offset
        If Other < 0 OrElse Other >= Ordered.Length Then Exit Sub
        Dim Value As Object = Current(SortColumn)
        Current(SortColumn) = Ordered(Other)(SortColumn)
        Ordered(Other)(SortColumn) = Value
    End Sub

    Protected Overrides Sub OnCellDoubleClick(ByVal e As DataGridViewCellEventArgs)
        MyBase.OnCellDoubleClick(e)
        If e.RowIndex >= 0 Then RaiseEvent EditExistingRow(Me, EventArgs.Empty)
    End Sub
End Class

''' <summary>
''' A tab control that records the pages shown, so that PrevPage can go back.
''' </summary>
Public Class ucTab
    Inherits Janus.Windows.UI.Tab.UITab

    Private ReadOnly Shown As New List(Of Janus.Windows.UI.Tab.UITabPage)
    Private Recording As Boolean
    Private GoingBack As Boolean

    ''' <summary>
    ''' Starts the record of the pages shown, from the current one.
    ''' </summary>
    Public Sub InitPageRecord()
        Shown.Clear()
        Shown.Add(SelectedTab)
        Recording = True
    End Sub

    ''' <summary>
    ''' Goes back to the page shown before the current one.
    ''' </summary>
    Public Sub PrevPage()
        If Shown.Count < 2 Then Exit Sub
        Shown.RemoveAt(Shown.Count - 1)
        GoingBack = True
        Try
            SelectedTab = Shown(Shown.Count - 1)
        Finally
            GoingBack = False
        End Try
    End Sub

    Protected Overrides Sub OnSelectedTabChanged(ByVal e As Janus.Windows.UI.Tab.TabEventArgs)
        If Recording AndAlso Not GoingBack Then Shown.Add(SelectedTab)
        MyBase.OnSelectedTabChanged(e)
    End Sub
End Class

Public Class ucGroupBox
    Inherits GroupBox
    Implements ISupportInitialize

    Public Property FadeIn As Boolean
    Public Property MinimumHeight As Integer
    Public Property MinimumWidth As Integer
    Public Property SizeStep As Integer
    Public Property TimeStep As Integer
    Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
    Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class ucPanelAutoFit
    Inherits Panel
End Class
