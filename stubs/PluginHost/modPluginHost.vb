' The example host, a stand-in for the estimating program: it builds one estimate item with its
' line items, opens the plug-in on it and, on OK, keeps the plug-in's saved values and prints the
' line items and those values.

Imports System.IO

Public Module modPluginHost

    ''' <summary>
    ''' The plug-ins' saved values, in the current folder.
    ''' </summary>
    Private Const SettingValueFile As String = "SettingValue.xml"

    ''' <summary>
    ''' The first argument is the number of piles (SekisanSuryo), 1 when none is given.
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        Dim SekisanSuryo As Integer = If(args.Length > 0, CInt(args(0)), 1)
        Dim SekoLineItemEditTable As DataTable = NewSekoLineItemEditTable()
        Dim SettingValue As DataTable = NewSettingValue()
        If File.Exists(SettingValueFile) Then SettingValue.ReadXml(SettingValueFile)

        Application.EnableVisualStyles()
        Dim Plugin As DaikaHyoCalcPlugin.IPlugin = New CaissonPile.Plugin
        If Plugin.Execute(1, NewSekoItem(), New DataTable("SekoLineItem"), SekoLineItemEditTable, New DataRow() {},
                          New DataTable("KikaiSonryo"), SekisanSuryo, SettingValue) <> DialogResult.OK Then Exit Sub

        SettingValue.WriteXml(SettingValueFile, XmlWriteMode.WriteSchema)
        For Each Row As DataRow In SekoLineItemEditTable.Rows
            Console.WriteLine("{0}" & vbTab & "{1}", Row("ItemName"), Row("Suryo"))
        Next
        For Each Row As DataRow In SettingValue.Rows
            Console.WriteLine("{0}" & vbTab & "{1}" & vbTab & "{2}" & vbTab & "{3}", Row("PluginName"), Row("SekoItemID"), Row("ItemName"), Row("Value"))
        Next
    End Sub

    ''' <summary>
    ''' The estimate item; its worker note names two of its line items.
    ''' </summary>
    Public Function NewSekoItem() As DataTable
        Dim Table As New DataTable("SekoItem")
        Table.Columns.Add("SekoItemID", GetType(Integer))
        Table.Columns.Add("ItemName", GetType(String))
        Table.Columns.Add("SagyoinBiko", GetType(String))
        Table.Rows.Add(1, "深礎杭", "特殊作業員、普通作業員")
        Return Table
    End Function

    ''' <summary>
    ''' The estimate item's line items: one named as each match key, and one more.
    ''' </summary>
    Public Function NewSekoLineItemEditTable() As DataTable
        Dim Table As New DataTable("SekoLineItemEditTable")
        Table.Columns.Add("SortID", GetType(Integer))
        Table.Columns.Add("ItemName", GetType(String))
        Table.Columns.Add("Suryo", GetType(Double))
        Dim Names As New List(Of String)
        Names.AddRange([Enum].GetNames(GetType(DaikaHyoCalcPlugin.PluginCompare.人件費)))
        Names.AddRange([Enum].GetNames(GetType(DaikaHyoCalcPlugin.PluginCompare.材料費)))
        Names.AddRange([Enum].GetNames(GetType(DaikaHyoCalcPlugin.PluginCompare.運転単価)))
        Names.Add("交通誘導員")
        For i As Integer = 0 To Names.Count - 1
            Table.Rows.Add(i + 1, Names(i), 0)
        Next
        Return Table
    End Function

    Public Function NewSettingValue() As DataTable
        Dim Table As New DataTable("SettingValue")
        Table.Columns.Add("PluginName", GetType(String))
        Table.Columns.Add("ItemName", GetType(String))
        Table.Columns.Add("Value", GetType(String))
        Table.Columns.Add("SekoItemID", GetType(Integer))
        Return Table
    End Function

End Module
