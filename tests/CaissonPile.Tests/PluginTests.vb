Imports DaikaHyoCalcPlugin

Public Class PluginTests
    Inherits PluginTestBase

    <Fact>
    Public Sub ExecuteOpensTheFormAndCancelEndsIt()
        Dim Caption As String = Nothing
        Dim Methods As String() = Nothing
        Dim Items As Object() = Nothing
        Dim User As New UserSteps
        ' Reads the form before any step changes it: the caption comes from SekoItem's ItemName,
        ' and the grid lists the host's line items in table order.
        User.On(Of frmPlugin)(Sub(f)
                                  Caption = f.Text
                                  Methods = Texts(f.cmbMethod)
                                  Items = Shown(f.grdSekoLineItem, "ItemName")
                                  f.btnCancel.PerformClick()
                              End Sub)

        ' Cancel on the form makes Execute return DialogResult.Cancel.
        Assert.Equal(DialogResult.Cancel, User.Execute())
        Assert.Equal("深礎杭", Caption)
        Assert.Equal({"Ａ工法", "Ｂ工法－１", "Ｂ工法－２", "Ｃ工法"}, Methods)
        Assert.Equal(User.SekoLineItemEditTable.Rows.Cast(Of DataRow).Select(Function(r) r("ItemName")).ToArray, Items)
    End Sub
End Class
