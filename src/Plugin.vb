Imports DaikaHyoCalcPlugin

''' <summary>
''' 深礎杭 plug-in: the host calls Execute on an estimate item, and frmPlugin does the work.
''' </summary>
Public Class Plugin
    Implements IPlugin

    Public ReadOnly Property Name As String Implements IPlugin.Name
        Get
            Return "深礎杭"
        End Get
    End Property

    Public ReadOnly Property PluginName As String Implements IPlugin.PluginName
        Get
            Return "CaissonPile"
        End Get
    End Property

    ''' <summary>
    ''' Hands each argument to frmPlugin's field of that name, shows it modal and returns how it
    ''' was closed.
    ''' </summary>
    Public Function Execute(ByVal SekoItemID As Integer, ByVal SekoItem As DataTable, ByVal SekoLineItem As DataTable,
                            ByVal SekoLineItemEditTable As DataTable, ByVal BugakariLineItemRow() As DataRow,
                            ByVal KikaiSonryo As DataTable, ByVal SekisanSuryo As Integer,
                            ByVal SettingValue As DataTable) As DialogResult Implements IPlugin.Execute
        Using f As New frmPlugin
            f.SekoItemID = SekoItemID
            f.SekoItem = SekoItem
            f.SekoLineItem = SekoLineItem
            f.SekoLineItemEditTable = SekoLineItemEditTable
            f.BugakariLineItemRow = BugakariLineItemRow
            f.KikaiSonryo = KikaiSonryo
            f.SekisanSuryo = SekisanSuryo
            f.SettingValue = SettingValue
            Return f.ShowDialog
        End Using
    End Function
End Class
