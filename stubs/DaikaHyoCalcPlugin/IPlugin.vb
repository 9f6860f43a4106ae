' Stand-in for the host SDK's plug-in contract.

''' <summary>
''' What the host calls on a plug-in: Name is its caption, PluginName the key of its saved values,
''' and Execute opens it on an estimate item and returns how it was closed.
''' </summary>
Public Interface IPlugin
    ReadOnly Property Name As String
    ReadOnly Property PluginName As String
    Function Execute(ByVal SekoItemID As Integer, ByVal SekoItem As DataTable, ByVal SekoLineItem As DataTable,
                     ByVal SekoLineItemEditTable As DataTable, ByVal BugakariLineItemRow() As DataRow,
                     ByVal KikaiSonryo As DataTable, ByVal SekisanSuryo As Integer,
                     ByVal SettingValue As DataTable) As DialogResult
End Interface
