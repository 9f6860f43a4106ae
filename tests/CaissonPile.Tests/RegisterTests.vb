''' <summary>
''' Checks what 登録 on the last step writes back. QuantityTests drives the plug-in to OK and reads
''' the quantities it put into the host's line item table. SavedChoiceTests registers once, then
''' opens the plug-in again on the SettingValue table that the first run filled, or on rows added by
''' hand, and checks which layers and choices come back. Each run is a UserSteps queue, so
''' frmDoshitsu steps must be queued in the order the Add clicks open their windows.
''' </summary>
Public Class QuantityTests
    Inherits PluginTestBase

    ''' <summary>
    ''' Takes the first row with that ItemName and throws if there is none; the Suryo field comes
    ''' back as Object and is converted to Double on return.
    ''' </summary>
    Private Shared Function Suryo(ByVal Table As DataTable, ByVal ItemName As String) As Double
        Return Table.Select().First(Function(r) r("ItemName").ToString = ItemName)("Suryo")
    End Function

    <Fact>
    Public Sub OkWritesTheQuantitiesIntoTheMatchedLineItems()
        Dim Highlighted As String() = Nothing
        Dim User As New UserSteps With {.SekisanSuryo = 2}
        ' This row is given a quantity in advance to show whether OK writes over it; the crane box
        ' is cleared below, and the assert expects the 7 to stay.
        User.SekoLineItemEditTable.Select("ItemName = 'ラフテレーンクレーン賃料'")(0)("Suryo") = 7
        User.On(Of frmPlugin)(Sub(f)
                                  f.cmbCrane.SelectedIndex = -1
                                  GoToCalc(f)
                                  f.btnAdd.PerformClick()
                                  f.btnAdd.PerformClick()
                                  GoToLast(f)
                                  ' A row counts as highlighted when its default back colour is
                                  ' set; it is read on the last step, before OK closes the form.
                                  Highlighted = f.grdSekoLineItem.Rows.Cast(Of DataGridViewRow) _
                                      .Where(Function(r) Not r.DefaultCellStyle.BackColor.IsEmpty) _
                                      .Select(Function(r) DirectCast(r.DataBoundItem, DataRowView)("ItemName").ToString).ToArray
                                  f.btnOK.PerformClick()
                              End Sub)
        User.On(Of frmDoshitsu)(Sub(d) EnterLayer(d, 0.57, "4"))
        User.On(Of frmDoshitsu)(Sub(d) EnterLayer(d, 1.12, "6"))

        Assert.Equal(DialogResult.OK, User.Execute())
        Dim Table As DataTable = User.SekoLineItemEditTable
        ' With SekisanSuryo 2 and the same layers that give D 4.05 for one pile in CalcTests, 8.1
        ' = 2×4.05, 16.2 = 4×4.05 and 12.15 = 3×4.05, and 23.45 equals the beta those layers give.
        Assert.Equal(8.1, Suryo(Table, "土木一般世話役"), 3)
        Assert.Equal(16.2, Suryo(Table, "トンネル特殊工"), 3)
        Assert.Equal(12.15, Suryo(Table, "やぐら設置損料"), 3)
        Assert.Equal(23.45, Suryo(Table, "諸雑費"), 2)
        Assert.Equal(7.0, Suryo(Table, "ラフテレーンクレーン賃料"))
        ' The highlighted names are the two that SekoItem's SagyoinBiko lists, in grid order.
        Assert.Equal({"特殊作業員", "普通作業員"}, Highlighted)
    End Sub
End Class

Public Class SavedChoiceTests
    Inherits PluginTestBase

    <Fact>
    Public Sub SavedLayersComeBackInTheirOrder()
        Dim Saved As New UserSteps
        Saved.On(Of frmPlugin)(Sub(f)
                                   GoToCalc(f)
                                   f.btnAdd.PerformClick()
                                   f.btnAdd.PerformClick()
                                   SelectRow(f.grdDoshitsu, 0)
                                   ' Down on row 0 saves the layers as 6 then 4, so the reopened
                                   ' grid proves the stored order rather than the entry order.
                                   f.btnDown.PerformClick()
                                   Register(f)
                               End Sub)
        Saved.On(Of frmDoshitsu)(Sub(d) EnterLayer(d, 0.57, "4"))
        Saved.On(Of frmDoshitsu)(Sub(d) EnterLayer(d, 1.12, "6"))
        Saved.Execute()

        Dim Layers As Object() = Nothing
        Dim Alpha As Decimal, Beta As Decimal
        ' Reuses the first run's SettingValue table, so the second run starts from what the first
        ' one registered.
        Dim Reopened As New UserSteps With {.SettingValue = Saved.SettingValue}
        Reopened.On(Of frmPlugin)(Sub(f)
                                      GoToCalc(f)
                                      Layers = Shown(f.grdDoshitsu, "Length")
                                      Alpha = f.numAlpha.Value
                                      Beta = f.numBeta.Value
                                      f.btnCancel.PerformClick()
                                  End Sub)
        Reopened.Execute()
        Assert.Equal(New Object() {6.0F, 4.0F}, Layers)
        Assert.Equal(0.9, Alpha, 3)
        Assert.Equal(23.45, Beta, 2)
    End Sub

    <Fact>
    Public Sub MethodLengthAndBandComeBackAsSavedWithNoLayers()
        Dim Saved As New UserSteps
        Dim Choices As String() = Nothing
        Saved.On(Of frmPlugin)(Sub(f)
                                   GoToCalc(f)
                                   f.cmbMethod.Text = "Ｂ工法－２"
                                   f.cmbLength.Text = "２０を超え２５以下"
                                   f.cmbDiameter.SelectedIndex = 1
                                   Choices = {f.cmbMethod.Text, f.cmbLength.Text, f.cmbDiameter.Text}
                                   Register(f)
                               End Sub)
        Saved.Execute()

        Dim Restored As String() = Nothing
        Dim Layers As Integer = -1
        Dim Reopened As New UserSteps With {.SettingValue = Saved.SettingValue}
        Reopened.On(Of frmPlugin)(Sub(f)
                                      ' These are read as soon as the form opens, before any walk
                                      ' to 数量計算, so the method, length and band must be restored
                                      ' when the form loads.
                                      Restored = {f.cmbMethod.Text, f.cmbLength.Text, f.cmbDiameter.Text}
                                      Layers = f.grdDoshitsu.Rows.Count
                                      f.btnCancel.PerformClick()
                                  End Sub)
        Reopened.Execute()
        Assert.Equal(Choices, Restored)
        ' The first run entered no layers, so none come back.
        Assert.Equal(0, Layers)
    End Sub

    <Fact>
    Public Sub ASavedLengthTheMethodLacksOpensWithNoLengthOrBand()
        Dim Restored As String() = Nothing
        Dim User As New UserSteps
        ' Fields follow NewSettingValue's column order: PluginName, ItemName (here a control's
        ' name), Value, SekoItemID.
        User.SettingValue.Rows.Add("CaissonPile", "cmbMethod", "Ａ工法", 1)
        User.SettingValue.Rows.Add("CaissonPile", "cmbLength", "２０を超え２５以下", 1)
        User.On(Of frmPlugin)(Sub(f)
                                  Restored = {f.cmbMethod.Text, f.cmbLength.Text, f.cmbDiameter.Text}
                                  f.btnCancel.PerformClick()
                              End Sub)
        User.Execute()
        ' The saved length is not among those Ａ工法 offers, so the length box opens empty and no
        ' band is chosen either.
        Assert.Equal({"Ａ工法", "", ""}, Restored)
    End Sub
End Class
