' Stand-in for the Janus.Windows.GridEX grid, built on System.Windows.Forms.DataGridView.

Namespace Janus.Windows.GridEX

    Public Enum Office2007ColorScheme
        Silver
        Black
    End Enum

    Public Enum VisualStyle
        Office2007
    End Enum

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum HideSelection
        Highlight
    End Enum

    Public Class GridEXFormatStyle
        Public Property BackColor As Color = Color.Empty
    End Class

    ''' <summary>
    ''' LayoutString names the columns to show, comma-separated; empty shows every column.
    ''' </summary>
    Public Class GridEXLayout
        Public Property LayoutString As String = ""
    End Class

    Public Class GridEXCell
        Public Property Value As Object
    End Class

    ''' <summary>
    ''' One bound row. Cells(key) gives that field of the row; keys are case-insensitive.
    ''' </summary>
    Public Class GridEXRow
        Private ReadOnly Data As DataRowView

        Public Property RowStyle As GridEXFormatStyle

        Friend Sub New(ByVal Data As DataRowView)
            Me.Data = Data
        End Sub

        Public ReadOnly Property Cells(ByVal Key As String) As GridEXCell
            Get
                Return New GridEXCell With {.Value = Data.Item(Data.Row.Table.Columns(Key).Ordinal)}
            End Get
        End Property
    End Class

    Public Class RowLoadEventArgs
        Inherits EventArgs

        Public Property Row As GridEXRow

        Public Sub New(ByVal Row As GridEXRow)
            Me.Row = Row
        End Sub
    End Class

    Public Class GridEX
        Inherits DataGridView

        ''' <summary>
        ''' Raised once for each row shown; the RowStyle that the handler sets is applied to it.
        ''' </summary>
        Public Event LoadingRow(ByVal sender As Object, ByVal e As RowLoadEventArgs)

        Private Source As Object
        Private Member As String = ""
        Private DesignLayout As GridEXLayout = New GridEXLayout

        Public Property AlternatingColors As Boolean
        Public Property ColumnSetHeaders As InheritableBoolean
        Public Property GroupByBoxVisible As Boolean
        Public Property HideSelection As HideSelection
        Public Property Hierarchical As Boolean
        Public Property EmptyRows As Boolean
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property VisualStyle As VisualStyle
        Public ReadOnly Property AlternatingRowFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property SelectedFormatStyle As New GridEXFormatStyle

        Public Sub New()
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersVisible = False
        End Sub

        ''' <summary>
        ''' InheritableBoolean.False makes the grid read-only.
        ''' </summary>
        Public Property AllowEdit As InheritableBoolean
            Get
                Return If([ReadOnly], InheritableBoolean.False, InheritableBoolean.True)
            End Get
            Set(ByVal value As InheritableBoolean)
                [ReadOnly] = value = InheritableBoolean.False
            End Set
        End Property

        Public Property ColumnAutoResize As Boolean
            Get
                Return AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End Get
            Set(ByVal value As Boolean)
                AutoSizeColumnsMode = If(value, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            End Set
        End Property

        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return DesignLayout
            End Get
            Set(ByVal value As GridEXLayout)
                DesignLayout = value
                For Each Column As DataGridViewColumn In Columns
                    Column.Visible = IsShown(Column)
                Next
            End Set
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                SetDataBinding(value, Member)
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return Member
            End Get
            Set(ByVal value As String)
                SetDataBinding(Source, value)
            End Set
        End Property

        ''' <summary>
        ''' Binds the grid to a DataView, a DataTable, or a table of a DataSet named by
        ''' dataMember. Nothing unbinds it.
        ''' </summary>
        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            Source = dataSource
            Member = If(dataMember, "")
            MyBase.DataSource = BoundView(dataSource, Member)
        End Sub

        Private Function BoundView(ByVal dataSource As Object, ByVal dataMember As String) As DataView
            If TypeOf dataSource Is DataView Then Return DirectCast(dataSource, DataView)
            If TypeOf dataSource Is DataTable Then Return DirectCast(dataSource, DataTable).DefaultView
            Dim Data As DataSet = TryCast(dataSource, DataSet)
            If Data IsNot Nothing AndAlso Data.Tables.Contains(dataMember) Then Return Data.Tables(dataMember).DefaultView
            ' Any other source, such as a plain list of objects, leaves this grid unbound with no
            ' rows, while the Janus grid can also bind to other lists.
            Return Nothing
        End Function

        ''' <summary>
        ''' The current row, or Nothing when there is none.
        ''' </summary>
        Public Function GetRow() As GridEXRow
            If CurrentRow Is Nothing Then Return Nothing
            Dim Data As DataRowView = TryCast(CurrentRow.DataBoundItem, DataRowView)
            If Data Is Nothing Then Return Nothing
            Return New GridEXRow(Data)
        End Function

        Private Function IsShown(ByVal Column As DataGridViewColumn) As Boolean
            ' The Janus grid keeps a whole layout as XML in LayoutString, but this stub reads it
            ' only as a comma-separated list of column names. Any other content is taken as column
            ' names, so it can hide every column.
            If String.IsNullOrEmpty(DesignLayout.LayoutString) Then Return True
            For Each Key As String In DesignLayout.LayoutString.Split(","c)
                If String.Equals(Key.Trim, Column.DataPropertyName, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        Protected Overrides Sub OnColumnAdded(ByVal e As DataGridViewColumnEventArgs)
            MyBase.OnColumnAdded(e)
            e.Column.Visible = IsShown(e.Column)
        End Sub

        Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            If AlternatingColors Then AlternatingRowsDefaultCellStyle.BackColor = AlternatingRowFormatStyle.BackColor
            If Not SelectedFormatStyle.BackColor.IsEmpty Then DefaultCellStyle.SelectionBackColor = SelectedFormatStyle.BackColor
            For Each Row As DataGridViewRow In Rows
                Dim Data As DataRowView = TryCast(Row.DataBoundItem, DataRowView)
                If Data Is Nothing Then Continue For
                Dim Args As New RowLoadEventArgs(New GridEXRow(Data))
                RaiseEvent LoadingRow(Me, Args)
                If Args.Row.RowStyle IsNot Nothing Then Row.DefaultCellStyle.BackColor = Args.Row.RowStyle.BackColor
            Next
        End Sub
    End Class

End Namespace
