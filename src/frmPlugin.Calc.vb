' Part of a stepwise calculation form that turns a list of soil layers and a chosen method into
' line-item quantities and saves the user's choices. Each edit to the Doshitsu table recomputes
' numAlpha, numBeta and the shared Length total, then picks a cmbLength entry. The method and
' length pick a row in that method's lookup table, which fills cmbDiameter, and the chosen
' diameter feeds numD1. numD combines these values, and on reaching the grid tab every Calc
' routine turns numD or numBeta into a line-item quantity. btnOK stores the combo choices, the
' serialized soil rows and the length, diameter and method texts.
Imports DaikaHyoCalcPlugin
Imports DaikaHyoCalcPlugin.modStdFunction
Imports DaikaHyoCalcPlugin.modPluginFunction


Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx


    ''' <summary>
    ''' Rebuilds the diameter choices from the lookup table of the selected method, using the row
    ''' whose Length equals cmbLength's value. If either combo has no value, or no row matches, the
    ''' list stays empty.
    ''' </summary>
    Private Sub SetDiameter()
        cmbDiameter.Items.Clear()
        If IsNothing(cmbMethod.SelectedValue) = False AndAlso IsNothing(cmbLength.SelectedValue) = False Then
            Dim ARows() As dstCaissonPile.ARow
            Dim B1Rows() As dstCaissonPile.B1Row
            Dim B2Rows() As dstCaissonPile.B2Row
            Dim CRows() As dstCaissonPile.CRow

            ' Each method has its own table with its own set of range columns, so the number of
            ' offered ranges differs: 2 for A, 3 for B1, 10 for B2 and 5 for C.
            Select Case cmbMethod.SelectedValue
                Case "A"
                    ARows = DstCaissonPile1.A.Select("Length = " & cmbLength.SelectedValue)
                    If ARows.Length > 0 Then
                        SetDiameterItem("１．５以上　２．０以下", ARows(0).L15)
                        SetDiameterItem("２．０を超え２．５以下", ARows(0).L20)
                    End If
                Case "B1"
                    B1Rows = DstCaissonPile1.B1.Select("Length = " & cmbLength.SelectedValue)
                    If B1Rows.Length > 0 Then
                        SetDiameterItem("２．５以上　３．０以下", B1Rows(0).L25)
                        SetDiameterItem("３．０を超え３．５以下", B1Rows(0).L30)
                        SetDiameterItem("３．５を超え４．０以下", B1Rows(0).L35)
                    End If
                Case "B2"
                    B2Rows = DstCaissonPile1.B2.Select("Length = " & cmbLength.SelectedValue)
                    If B2Rows.Length > 0 Then
                        SetDiameterItem("２．５以上　３．０以下", B2Rows(0).L25)
                        SetDiameterItem("３．０を超え３．５以下", B2Rows(0).L30)
                        SetDiameterItem("３．５を超え４．０以下", B2Rows(0).L35)
                        SetDiameterItem("４．０を超え４．５以下", B2Rows(0).L40)
                        SetDiameterItem("４．５を超え５．０以下", B2Rows(0).L45)
                        SetDiameterItem("５．０を超え５．５以下", B2Rows(0).L50)
                        SetDiameterItem("５．５を超え６．０以下", B2Rows(0).L55)
                        SetDiameterItem("６．０を超え６．５以下", B2Rows(0).L60)
                        SetDiameterItem("６．５を超え７．０以下", B2Rows(0).L65)
                        SetDiameterItem("７．０を超え７．５以下", B2Rows(0).L70)
                    End If
                Case "C"
                    CRows = DstCaissonPile1.C.Select("Length = " & cmbLength.SelectedValue)
                    If CRows.Length > 0 Then
                        ' This label is the exact text that CalcTunnelTokushukou tests to choose
                        ' the ×2 factor for method C, so both must change together.
                        SetDiameterItem("１．５以上　２．５以下", CRows(0).L15)
                        SetDiameterItem("２．５を超え３．０以下", CRows(0).L25)
                        SetDiameterItem("３．０を超え３．５以下", CRows(0).L30)
                        SetDiameterItem("３．５を超え４．０以下", CRows(0).L35)
                        SetDiameterItem("４．０を超え４．５以下", CRows(0).L40)
                    End If
            End Select
            cmbDiameter.SelectStdItem()
        End If
    End Sub

    ''' <summary>
    ''' A zero in a table column means that range does not apply at this length, so the item is
    ''' omitted rather than listed with value 0.
    ''' </summary>
    Private Sub SetDiameterItem(ByVal ItemText As String, ByVal Value As Decimal)
        If Value = 0 Then Exit Sub
        cmbDiameter.Items.Add(ItemText, Value)
    End Sub

    Private Sub cmbDiameter_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDiameter.SelectedValueChanged
        SetD1()
    End Sub

    ''' <summary>
    ''' Assigning numD1 fires numD1_ValueChanged, which recomputes numD via CalcD.
    ''' </summary>
    Private Sub SetD1()
        numD1.Value = cmbDiameter.SelectedValue
    End Sub

#Region "ステップ"
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        tabStep.PrevPage()
    End Sub

    ''' <summary>
    ''' Advances through the fixed tab order. On the last tab nothing happens, and btnNext is
    ''' disabled there anyway.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Select Case tabStep.SelectedTab.Name
            Case tabJinkenhi.Name : tabStep.SelectedTab = tabZairyohi
            Case tabZairyohi.Name : tabStep.SelectedTab = tabUntentanka
            Case tabUntentanka.Name : tabStep.SelectedTab = tabCalc
            Case tabCalc.Name : tabStep.SelectedTab = tabShowGrid
            Case tabShowGrid.Name
        End Select
    End Sub

    Private Sub ResetStepMessage()
        lblStep1.ForeColor = Color.Gray
        lblStep2.ForeColor = Color.Gray
        lblStep3.ForeColor = Color.Gray
        lblStep4.ForeColor = Color.Gray
        lblStep5.ForeColor = Color.Gray
        lblStep6.ForeColor = Color.Gray
    End Sub

    ''' <summary>
    ''' Greys every step label, then highlights the current one and enables only the buttons valid
    ''' on that tab. OK becomes available only on the final grid tab.
    ''' </summary>
    Private Sub tabStep_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabStep.SelectedTabChanged
        ResetStepMessage()
        Select Case tabStep.SelectedTab.Name
            Case tabJinkenhi.Name
                lblStep1.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = False
                btnNext.Enabled = True
            Case tabZairyohi.Name
                lblStep2.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabUntentanka.Name
                lblStep3.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabCalc.Name
                lblStep4.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabShowGrid.Name
                lblStep5.ForeColor = SystemColors.ControlText
                btnOK.Enabled = True
                btnBack.Enabled = True
                btnNext.Enabled = False
                ' Quantities are recomputed each time the grid tab is entered, so they reflect any
                ' edits made on earlier tabs.
                CalcSekoSuryo()
        End Select
    End Sub

#End Region

#Region "施工数量計算"

    ''' <summary>
    ''' CalcD must run first because every following routine except CalcZappi reads numD.
    ''' </summary>
    Private Sub CalcSekoSuryo()
        CalcD()
        CalcSewayaku()
        CalcTunnelTokushukou()
        CalcTokushuSagyoin()
        CalcFutsuSagyoin()
        CalcClamShell()
        CalcCrane()
        CalcSmallBackhoe()
        CalcOra()
        CalcZappi()
    End Sub

    Private Sub numAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAlpha.ValueChanged
        CalcD()
    End Sub

    Private Sub numD1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numD1.ValueChanged
        CalcD()
    End Sub

    ''' <summary>
    ''' D = alpha × D1 × total layer length, e.g. 0.9 × 2.0 × 10 = 18. Length is the field totalled
    ''' by CalcAlpha, so a change to it alone does not refresh numD until alpha or D1 changes or
    ''' CalcSekoSuryo runs.
    ''' </summary>
    Private Sub CalcD()
        numD.Value = numAlpha.Value * numD1.Value * Length
    End Sub

    Private Sub CalcSewayaku()
        Dim D As Single = numD.Value
        ' The Decimal numD is narrowed to Single before scaling. The quantity is D × SekisanSuryo
        ' / StdSuryo, e.g. 18 × 2 / 4 = 9, written to the grid row named by the combo's text.
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbSewayaku.Text, D * SekisanSuryo / StdSuryo)
    End Sub

    ''' <summary>
    ''' Multiplies D by a method factor before scaling: ×2 for A and B1, ×4 for B2. For C it is ×2
    ''' only for the smallest range and ×4 otherwise. With no method selected D is used unchanged.
    ''' For example, B2 with D = 18 gives 72.
    ''' </summary>
    Private Sub CalcTunnelTokushukou()
        Dim D As Single = numD.Value
        If IsNothing(cmbMethod.SelectedValue) = False Then
            Select Case cmbMethod.SelectedValue
                Case "A"
                    D = D * 2
                Case "B1"
                    D = D * 2
                Case "B2"
                    D = D * 4
                Case "C"
                    If cmbDiameter.Text = "１．５以上　２．５以下" Then
                        D = D * 2
                    Else
                        D = D * 4
                    End If
            End Select
        End If
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTunnelTokushukou.Text, D * SekisanSuryo / StdSuryo)
    End Sub

    Private Sub CalcTokushuSagyoin()
        Dim D As Single = numD.Value
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTokushuSagyoin.Text, D * SekisanSuryo / StdSuryo)
    End Sub

    Private Sub CalcFutsuSagyoin()
        Dim D As Single = numD.Value
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbFutsuSagyoin.Text, D * SekisanSuryo / StdSuryo)
    End Sub

    Private Sub CalcClamShell()
        Dim D As Single = numD.Value
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbClamShell.Text, D * SekisanSuryo / StdSuryo)
    End Sub

    Private Sub CalcCrane()
        Dim D As Single = numD.Value
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbCrane.Text, D * SekisanSuryo / StdSuryo)
    End Sub

    Private Sub CalcSmallBackhoe()
        Dim D As Single = numD.Value
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbSmallBackhoe.Text, D * SekisanSuryo / StdSuryo)
    End Sub

    Private Sub CalcOra()
        ' Uses 1.5 times D, e.g. 18 gives 27 before the SekisanSuryo / StdSuryo scaling.
        Dim D As Single = numD.Value * 1.5
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbOra.Text, D * SekisanSuryo / StdSuryo)
    End Sub

    Private Sub CalcZappi()
        ' Unlike the others, numBeta is posted as-is with no D factor or scaling.
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbZappi.Text, numBeta.Value)
    End Sub

#End Region

#Region "土質工区"

    ''' <summary>
    ''' Finds the data row by the grid row's sortId and opens the editor prefilled with its values.
    ''' Changes are copied back only on OK, but the coefficients and length pick are recomputed
    ''' either way.
    ''' </summary>
    Private Sub grdDoshitsu_EditExistingRow() Handles grdDoshitsu.EditExistingRow
        If IsNothing(grdDoshitsu.GetRow) Then Exit Sub

        Dim DoshitsuRows() As dstCaissonPile.DoshitsuRow
        Dim SortID As Integer = grdDoshitsu.GetRow.Cells("sortId").Value
        DoshitsuRows = DstCaissonPile1.Doshitsu.Select("sortId = " & SortID)
        If DoshitsuRows.Length > 0 Then
            Dim f As New frmDoshitsu
            f.edit(DoshitsuRows(0).Doshitsu, DoshitsuRows(0).Length)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                DoshitsuRows(0).DoshitsuName = f.cmbDoshitsu.Text
                DoshitsuRows(0).Doshitsu = f.cmbDoshitsu.SelectedValue
                DoshitsuRows(0).Length = f.numLength.Value
            End If
        End If
        CalcAlpha()
        CalcBeta()
        SelectLength()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim f As New frmDoshitsu
        Dim Row As dstCaissonPile.DoshitsuRow
        ' Starts the editor with zeroed values. The row gets a new sortId from getNewID, and the
        ' recalculation also runs when the dialog is cancelled.
        f.edit(0, 0)
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            Row = DstCaissonPile1.Doshitsu.NewRow
            Row.SortId = getNewID(DstCaissonPile1.Doshitsu, DstCaissonPile1.Doshitsu.SortIdColumn.ColumnName)
            Row.DoshitsuName = f.cmbDoshitsu.Text
            Row.Doshitsu = f.cmbDoshitsu.SelectedValue
            Row.Length = f.numLength.Value
            DstCaissonPile1.Doshitsu.Rows.Add(Row)
        End If
        CalcAlpha()
        CalcBeta()
        SelectLength()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If IsNothing(grdDoshitsu.GetRow) Then Exit Sub

        Dim DoshitsuRows() As dstCaissonPile.DoshitsuRow
        Dim SortID As Integer = grdDoshitsu.GetRow.Cells("sortId").Value
        DoshitsuRows = DstCaissonPile1.Doshitsu.Select("sortId = " & SortID)
        If DoshitsuRows.Length > 0 Then
            ' Delete only marks the row. The parameterless Select used by CalcAlpha and CalcBeta
            ' returns current rows, so the deleted layer drops out of the totals.
            DoshitsuRows(0).Delete()
        End If
        CalcAlpha()
        CalcBeta()
        SelectLength()
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' After the sortIds are swapped, the grid is unbound and rebound to the default view so
        ' the rows are redrawn in their new order.
        grdDoshitsu.UpRowBySortID()
        grdDoshitsu.SetDataBinding(Nothing, Nothing)
        grdDoshitsu.SetDataBinding(DstCaissonPile1.Doshitsu.DefaultView, Nothing)
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        grdDoshitsu.DownRowBySortID()
        grdDoshitsu.SetDataBinding(Nothing, Nothing)
        grdDoshitsu.SetDataBinding(DstCaissonPile1.Doshitsu.DefaultView, Nothing)
    End Sub

    ''' <summary>
    ''' Computes the length-weighted average of Doshitsu and stores the total layer length in the
    ''' shared Length field. For example, layers (0.57, 4) and (1.12, 6) give Total 2.28 + 6.72 =
    ''' 9.0, Length 10 and alpha 0.9. With no rows, alpha is 0 rather than a division by zero.
    ''' </summary>
    Private Sub CalcAlpha()
        Dim Total As Single = 0
        Length = 0
        For Each Row As dstCaissonPile.DoshitsuRow In DstCaissonPile1.Doshitsu.Select
            Total = Total + Row.Length * Row.Doshitsu
            Length = Length + Row.Length
        Next
        If Length <> 0 Then
            numAlpha.Value = Total / Length
        Else
            numAlpha.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Averages GetBeta weighted by Doshitsu × Length. With method A and the same two layers: 2.28
    ''' × 13 + 6.72 × 27 = 29.64 + 181.44 = 211.08, Qnk = 9.0, giving beta ≈ 23.45.
    ''' </summary>
    Private Sub CalcBeta()
        Dim Total As Single = 0
        Dim Qnk As Single = 0
        For Each Row As dstCaissonPile.DoshitsuRow In DstCaissonPile1.Doshitsu.Select
            Total = Total + Row.Length * Row.Doshitsu * GetBeta(Row.Doshitsu)
            Qnk = Qnk + Row.Doshitsu * Row.Length
        Next
        If Qnk <> 0 Then
            numBeta.Value = Total / Qnk
        Else
            numBeta.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' The outer Select Case tests exact Double equality, so only 0.57 and 1.12 yield a nonzero
    ''' result. A method outside the four listed falls through both Selects and returns the Integer
    ''' default, 0. The result depends on cmbMethod, so beta reflects the method selected when the
    ''' soil table was last edited.
    ''' </summary>
    Private Function GetBeta(ByVal Doshitsu As Double) As Integer
        Select Case Doshitsu
            Case 0.57
                If IsNothing(cmbMethod.SelectedValue) = False Then
                    Select Case cmbMethod.SelectedValue
                        Case "A" : Return 13
                        Case "B1" : Return 16
                        Case "B2" : Return 10
                        Case "C" : Return 11
                    End Select
                Else
                    Return 0
                End If
            Case 1.12
                If IsNothing(cmbMethod.SelectedValue) = False Then
                    Select Case cmbMethod.SelectedValue
                        Case "A" : Return 27
                        Case "B1" : Return 34
                        Case "B2" : Return 27
                        Case "C" : Return 16
                    End Select
                Else
                    Return 0
                End If
            Case Else : Return 0
        End Select
    End Function

    ''' <summary>
    ''' Walks the items in list order and keeps the last value strictly below Length. With items 5,
    ''' 10, 15 and Length 12 it picks 10. With Length exactly 10 it picks 5, and if Length is at or
    ''' below the first item it selects 0.
    ''' </summary>
    Private Sub SelectLength()
        Dim L As Integer = 0
        For Each Item As Janus.Windows.EditControls.UIComboBoxItem In cmbLength.Items
            If Item.Value >= Length Then Exit For
            L = Item.Value
        Next
        cmbLength.SelectedValue = L
    End Sub

#End Region

#Region "OK"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Each combo is recorded under its fixed comparison key, so the choice can be matched to
        ' the same cost item later.
        RecordComboBox(DstPluginSetting1, cmbSewayaku, PluginCompare.人件費.土木一般世話役)
        RecordComboBox(DstPluginSetting1, cmbTunnelTokushukou, PluginCompare.人件費.トンネル特殊工)
        RecordComboBox(DstPluginSetting1, cmbTokushuSagyoin, PluginCompare.人件費.特殊作業員)
        RecordComboBox(DstPluginSetting1, cmbFutsuSagyoin, PluginCompare.人件費.普通作業員)
        RecordComboBox(DstPluginSetting1, cmbClamShell, PluginCompare.運転単価.クラムシェル運転)
        RecordComboBox(DstPluginSetting1, cmbCrane, PluginCompare.運転単価.ラフテレーンクレーン賃料)
        RecordComboBox(DstPluginSetting1, cmbSmallBackhoe, PluginCompare.運転単価.小型バックホウ運転)
        RecordComboBox(DstPluginSetting1, cmbOra, PluginCompare.運転単価.やぐら設置損料)
        RecordComboBox(DstPluginSetting1, cmbZappi, PluginCompare.材料費.諸雑費)

        Dim StrDoshitsu As String = Nothing
        Dim DoshitsuRow As dstCaissonPile.DoshitsuRow
        ' Rows are serialized in sortId order as one "sortId,name,Doshitsu,Length" line each,
        ' ended by CR LF. With no rows the string stays Nothing.
        For Each DoshitsuRow In DstCaissonPile1.Doshitsu.Select(Nothing, "sortId")
            StrDoshitsu = StrDoshitsu & DoshitsuRow.SortId & "," & _
                            DoshitsuRow.DoshitsuName & "," & _
                            DoshitsuRow.Doshitsu & "," & _
                            DoshitsuRow.Length & vbCrLf
        Next
        ' All values are stored under this plugin's name and the current SekoItemID. Text, not the
        ' selected value, is saved for the three combos.
        RecordSettingValue(SettingValue, SettingValueRow, Me.Plugin.PluginName, "Doshitsu", StrDoshitsu, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Me.Plugin.PluginName, cmbLength.Name, cmbLength.Text, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Me.Plugin.PluginName, cmbDiameter.Name, cmbDiameter.Text, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Me.Plugin.PluginName, cmbMethod.Name, cmbMethod.Text, SekoItemID)
        ' Writes the accumulated settings only after every Record call above has added its values.
        WritePluginSetting(DstPluginSetting1)
    End Sub

#End Region

End Class
