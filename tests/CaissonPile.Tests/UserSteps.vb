Imports System.IO
Imports PluginHost.modPluginHost

''' <summary>
''' Plays the user's part in the plug-in's modal windows. Each step waits until a form of its type
''' is shown, then runs on that form's thread; Execute opens the plug-in as the example host does
''' and returns once the plug-in's window is closed. A step that fails, or a form that never
''' shows, closes every window and fails the test.
''' </summary>
Friend Class UserSteps
    Private Const WaitLimit As Integer = 10000

    Private ReadOnly Steps As New Queue(Of Func(Of Action))
    Private ReadOnly Timers As New List(Of Timer)
    Private Failure As Exception

    Public SekoItem As DataTable = NewSekoItem()
    Public SekoLineItemEditTable As DataTable = NewSekoLineItemEditTable()
    Public SettingValue As DataTable = NewSettingValue()
    Public SekisanSuryo As Integer = 1

    ''' <summary>
    ''' Adds a step to run once a form of type T is shown. A step may open a modal window; the
    ''' steps after it then run while it waits.
    ''' </summary>
    Public Function [On](Of T As Form)(ByVal [Step] As Action(Of T)) As UserSteps
        Steps.Enqueue(Function()
                          Dim f As T = Application.OpenForms.OfType(Of T).LastOrDefault(Function(o) o.Visible)
                          If f Is Nothing Then Return Nothing
                          Return Sub() [Step](f)
                      End Function)
        Return Me
    End Function

    ''' <summary>
    ''' Waits, on a timer of its own, for the next step's form, and runs the step. A timer does
    ''' not tick again while its own step waits in a modal window, so each step starts a new
    ''' timer for the steps after it.
    ''' </summary>
    Private Sub WaitForNextStep()
        Dim Waited As Integer = 0
        Dim Timer As New Timer With {.Interval = 20}
        Timers.Add(Timer)
        AddHandler Timer.Tick, Sub()
                                   If Steps.Count = 0 OrElse Failure IsNot Nothing Then Exit Sub
                                   Try
                                       Waited += Timer.Interval
                                       If Waited > WaitLimit Then Throw New TimeoutException("A step's form was not shown.")
                                       Dim [Step] As Action = Steps.Peek()()
                                       If [Step] Is Nothing Then Exit Sub
                                       Steps.Dequeue()
                                       Timer.Stop()
                                       WaitForNextStep()
                                       [Step]()
                                   Catch ex As Exception
                                       If Failure Is Nothing Then Failure = ex
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse.ToArray
                                           f.Close()
                                       Next
                                   End Try
                               End Sub
        Timer.Start()
    End Sub

    Public Function Execute() As DialogResult
        WaitForNextStep()
        Dim Plugin As DaikaHyoCalcPlugin.IPlugin = New Plugin
        Dim Result As DialogResult
        Try
            Result = Plugin.Execute(1, SekoItem, New DataTable, SekoLineItemEditTable, New DataRow() {}, New DataTable, SekisanSuryo, SettingValue)
        Finally
            Timers.ForEach(Sub(t) t.Dispose())
        End Try
        If Failure IsNot Nothing Then Throw New Exception("A step failed.", Failure)
        Assert.Empty(Steps)
        Return Result
    End Function
End Class

''' <summary>
''' Runs each test in a folder of its own, where the plug-in keeps its settings file, and gives
''' the user's moves that several tests make.
''' </summary>
Public MustInherit Class PluginTestBase
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath, Path.GetRandomFileName)
    Private ReadOnly StartFolder As String = Environment.CurrentDirectory

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = StartFolder
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Walks to the 数量計算 step.
    ''' </summary>
    Friend Shared Sub GoToCalc(ByVal f As frmPlugin)
        Do Until f.tabStep.SelectedTab Is f.tabCalc
            f.btnNext.PerformClick()
        Loop
    End Sub

    ''' <summary>
    ''' Walks to the last step, 数量反映.
    ''' </summary>
    Friend Shared Sub GoToLast(ByVal f As frmPlugin)
        Do While f.btnNext.Enabled
            f.btnNext.PerformClick()
        Loop
    End Sub

    ''' <summary>
    ''' Walks to the last step and presses 登録 there.
    ''' </summary>
    Friend Shared Sub Register(ByVal f As frmPlugin)
        GoToLast(f)
        f.btnOK.PerformClick()
    End Sub

    ''' <summary>
    ''' Picks the soil and types the length in frmDoshitsu, then presses 登録.
    ''' </summary>
    Friend Shared Sub EnterLayer(ByVal d As frmDoshitsu, ByVal Doshitsu As Double, ByVal Length As String)
        d.cmbDoshitsu.SelectedValue = Doshitsu
        d.numLength.Text = Length
        d.btnOK.PerformClick()
    End Sub

    Friend Shared Sub SelectRow(ByVal grd As DataGridView, ByVal Row As Integer)
        grd.CurrentCell = grd.Rows(Row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    ''' <summary>
    ''' Double-clicks a row, through the grid's own handler of a double-click.
    ''' </summary>
    Friend Shared Sub DoubleClickRow(ByVal grd As DataGridView, ByVal Row As Integer)
        SelectRow(grd, Row)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(grd, New Object() {New DataGridViewCellEventArgs(grd.CurrentCell.ColumnIndex, Row)})
    End Sub

    Friend Shared Function Texts(ByVal cmb As ComboBox) As String()
        Return cmb.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray
    End Function

    ''' <summary>
    ''' The Column field of each row that grd shows, in order.
    ''' </summary>
    Friend Shared Function Shown(ByVal grd As DataGridView, ByVal Column As String) As Object()
        Return grd.Rows.Cast(Of DataGridViewRow).Select(Function(r) DirectCast(r.DataBoundItem, DataRowView)(Column)).ToArray
    End Function
End Class
