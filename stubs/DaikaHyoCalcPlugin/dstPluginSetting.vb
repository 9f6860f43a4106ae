' Stand-in for the host SDK's plug-in settings data set.

''' <summary>
''' Table PluginSetting: CompareKey (e.g. "人件費.普通作業員") and ItemName, the line item matched to it.
''' </summary>
Public Class dstPluginSetting
    Inherits DataSet

    Public Sub New()
        DataSetName = "dstPluginSetting"
        Dim Table As DataTable = Tables.Add("PluginSetting")
        Table.Columns.Add("CompareKey", GetType(String))
        Table.Columns.Add("ItemName", GetType(String))
    End Sub

    Public ReadOnly Property PluginSetting As DataTable
        Get
            Return Tables("PluginSetting")
        End Get
    End Property
End Class
