' Stand-in for the host SDK's plug-in helpers: the plug-in's match settings, the match boxes, the
' line items and the values that a plug-in saves with the estimate.

Imports System.IO

Public Module modPluginFunction

    ''' <summary>
    ''' The plug-in settings file, in the current folder.
    ''' </summary>
    Private Const PluginSettingFile As String = "PluginSetting.xml"

    ''' <summary>
    ''' The back colour of a line item that the estimate item's worker note names.
    ''' </summary>
    Private ReadOnly SagyoinBikoColor As Color = Color.FromArgb(255, 255, 192)

    ''' <summary>
    ''' Loads dst from the settings file; dst stays empty when there is none.
    ''' </summary>
    Public Sub ReadPluginSetting(ByVal dst As dstPluginSetting)
        dst.Clear()
        If File.Exists(PluginSettingFile) Then dst.ReadXml(PluginSettingFile)
    End Sub

    Public Sub WritePluginSetting(ByVal dst As dstPluginSetting)
        dst.WriteXml(PluginSettingFile)
    End Sub

    Private Function CompareKey(ByVal key As [Enum]) As String
        Return key.GetType.Name & "." & key.ToString
    End Function

    Private Function FindSetting(ByVal dst As dstPluginSetting, ByVal key As [Enum]) As DataRow
        For Each Row As DataRow In dst.PluginSetting.Rows
            If Row("CompareKey").ToString = CompareKey(key) Then Return Row
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills cmb with the ItemName of each line item bound to grd, and selects the one recorded
    ''' for key in dst, else the one whose ItemName is the key's own name, else none.
    ''' </summary>
    Public Sub SetComboBox(Of T As dstPluginSetting)(ByVal dst As T, ByVal grd As ucGridEx, ByVal cmb As ucComboBox, ByVal key As [Enum])
        cmb.Items.Clear()
        Dim View As DataView = TryCast(DirectCast(grd, DataGridView).DataSource, DataView)
        If View IsNot Nothing Then
            For Each Item As DataRowView In View
                cmb.Items.Add(Item("ItemName").ToString, Item("ItemName").ToString)
            Next
        End If
        Dim Setting As DataRow = FindSetting(dst, key)
        If Setting IsNot Nothing Then cmb.SelectedValue = Setting("ItemName").ToString
        If cmb.SelectedValue Is Nothing Then cmb.SelectedValue = key.ToString
    End Sub

    ''' <summary>
    ''' Records cmb.Text as the line item matched to key: one row a key.
    ''' </summary>
    Public Sub RecordComboBox(ByVal dst As dstPluginSetting, ByVal cmb As ucComboBox, ByVal key As [Enum])
        Dim Setting As DataRow = FindSetting(dst, key)
        If Setting Is Nothing Then
            dst.PluginSetting.Rows.Add(CompareKey(key), cmb.Text)
        Else
            Setting("ItemName") = cmb.Text
        End If
    End Sub

    ''' <summary>
    ''' Sets Suryo of the line item named itemName and shows it in grd. No match, or an empty
    ''' name, changes nothing.
    ''' </summary>
    Public Sub UpDateSekoLineItem(ByVal table As DataTable, ByVal grd As ucGridEx, ByVal itemName As String, ByVal suryo As Double)
        If String.IsNullOrEmpty(itemName) Then Exit Sub
        For Each Row As DataRow In table.Select()
            If Row("ItemName").ToString = itemName Then Row("Suryo") = suryo
        Next
        grd.Refresh()
    End Sub

    ''' <summary>
    ''' Gives a highlight back colour to a line item row whose ItemName the estimate item's
    ''' worker note (SagyoinBiko) names.
    ''' </summary>
    Public Sub grdSekoLineItem_LoadingRow(ByVal SekoItem As DataTable, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs)
        If SekoItem Is Nothing OrElse SekoItem.Rows.Count = 0 Then Exit Sub
        Dim Names() As String = SekoItem.Rows(0)("SagyoinBiko").ToString.Split(New Char() {"、"c, ","c, " "c, "　"c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        If Array.IndexOf(Names, e.Row.Cells("ItemName").Value.ToString) >= 0 Then
            e.Row.RowStyle = New Janus.Windows.GridEX.GridEXFormatStyle With {.BackColor = SagyoinBikoColor}
        End If
    End Sub

    ''' <summary>
    ''' The rows of SettingValue that the plug-in named PluginName saved.
    ''' </summary>
    Public Function GetSettingValueRow(ByVal SettingValue As DataTable, ByVal PluginName As String) As DataRow()
        Dim Rows As New List(Of DataRow)
        For Each Row As DataRow In SettingValue.Select()
            If Row("PluginName").ToString = PluginName Then Rows.Add(Row)
        Next
        Return Rows.ToArray
    End Function

    ''' <summary>
    ''' Sets Value of the row for ItemName, or adds one to SettingValue and to SettingValueRow.
    ''' A Value of Nothing is saved as DBNull.
    ''' </summary>
    Public Sub RecordSettingValue(ByVal SettingValue As DataTable, ByRef SettingValueRow() As DataRow, ByVal PluginName As String,
                                  ByVal ItemName As String, ByVal Value As String, ByVal SekoItemID As Integer)
        Dim Saved As Object = If(Value Is Nothing, DBNull.Value, Value)
        For Each Row As DataRow In SettingValueRow
            If Row("ItemName").ToString = ItemName Then
                Row("Value") = Saved
                Exit Sub
            End If
        Next
        Dim NewRow As DataRow = SettingValue.NewRow
        NewRow("PluginName") = PluginName
        NewRow("ItemName") = ItemName
        NewRow("Value") = Saved
        NewRow("SekoItemID") = SekoItemID
        SettingValue.Rows.Add(NewRow)
        ReDim Preserve SettingValueRow(SettingValueRow.Length)
        SettingValueRow(SettingValueRow.Length - 1) = NewRow
    End Sub

End Module
