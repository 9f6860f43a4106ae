' Sets up the plugin form on load and reacts to changes in the method and length choices. It fixes
' the form size, hides the tab strips and links each cost combo to the setting grid. It fills four
' in-memory tables, A, B1, B2 and C, with fixed coefficients keyed by length band. It offers
' methods A, B1, B2 and C, restores the saved values with the method row first, rebuilds the
' earlier soil layers into their grid, and then runs CalcAlpha and CalcBeta. Changing the method
' rebuilds the length list, and changing either method or length refreshes the diameter and D1.
Imports DaikaHyoCalcPlugin.modPluginFunction
Imports DaikaHyoCalcPlugin.modStdFunction
Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

#Region " Form Events "
    Private Sub frmPlugin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting minimum and maximum to the designed size stops the user from resizing the form.
        Me.MinimumSize = Me.Size
        Me.MaximumSize = Me.Size

        ' With the tab headers hidden, the user cannot switch pages directly, so only code moves
        ' between them.
        Me.tabStep.ShowTabs = False
        Me.tabMessage.ShowTabs = False

        ' Plugin is created here because its Name sets the caption and its PluginName is the key
        ' used when the saved values are looked up below.
        Me.Plugin = New Plugin

        With Me.Plugin
            Me.Text = .Name
        End With

        tabStep.InitPageRecord()

        grdSekoLineItem.SetDataBinding(SekoLineItemEditTable.DefaultView, Nothing)

        ' DstPluginSetting1 must be filled here, before any of the SetComboBox calls below read
        ' it.
        ReadPluginSetting(DstPluginSetting1)

        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbSewayaku, PluginCompare.人件費.土木一般世話役)

        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbTunnelTokushukou, PluginCompare.人件費.トンネル特殊工)
        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbTokushuSagyoin, PluginCompare.人件費.特殊作業員)
        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbFutsuSagyoin, PluginCompare.人件費.普通作業員)

        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbClamShell, PluginCompare.運転単価.クラムシェル運転)
        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbCrane, PluginCompare.運転単価.ラフテレーンクレーン賃料)
        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbSmallBackhoe, PluginCompare.運転単価.小型バックホウ運転)
        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbOra, PluginCompare.運転単価.やぐら設置損料)

        SetComboBox(Of dstPluginSetting)(DstPluginSetting1, Me.grdSekoLineItem, Me.cmbZappi, PluginCompare.材料費.諸雑費)

        ' The coefficient tables are filled before the method list is built and before CalcAlpha
        ' and CalcBeta run.
        SetAData()
        SetB1Data()
        SetB2Data()
        SetCData()

        With cmbMethod
            .Items.Clear()
            ' Each item pairs a display text with a value code, and SetLength branches on those
            ' codes "A", "B1", "B2" and "C".
            .Items.Add("Ａ工法", "A")
            .Items.Add("Ｂ工法－１", "B1")
            .Items.Add("Ｂ工法－２", "B2")
            .Items.Add("Ｃ工法", "C")
            .SelectStdItem()
        End With

        ' Restoring the method rebuilds cmbLength and cmbDiameter, so the method row is restored
        ' first and the saved length and diameter after it, whatever order the rows were saved in.
        SettingValueRow = GetSettingValueRow(SettingValue, Me.Plugin.PluginName)
        ' OrderBy on a Boolean key puts False before True, so the method row comes first. The sort
        ' is stable, so the other rows keep their saved order.
        For Each r As DataRow In SettingValueRow.OrderBy(Function(x) CStr(x.Item("ItemName")) <> cmbMethod.Name)
            OrValidate(r)
            Select Case r.Item("ItemName")
                Case cmbLength.Name
                    ' Assigning Text chooses from the length items that the restored method has
                    ' just rebuilt.
                    cmbLength.Text = r.Item("Value")

                Case cmbDiameter.Name
                    cmbDiameter.Text = r.Item("Value")

                Case cmbMethod.Name
                    cmbMethod.Text = r.Item("Value")

                Case "Doshitsu"
                    Dim Fields() As String
                    ' A saved soil value holds one layer per line, and each layer lists sort id,
                    ' name, soil and length separated by commas. A blank line splits into a single
                    ' field and adds no row.
                    For Each Layer As String In Split(r.Item("Value"), vbNewLine)
                        Fields = Layer.Split(",")
                        If Fields.Length > 1 Then
                            Dim rc As dstCaissonPile.DoshitsuRow = DstCaissonPile1.Doshitsu.NewRow()
                            rc.SortId = Fields(0)
                            rc.DoshitsuName = Fields(1)
                            rc.Doshitsu = Fields(2)
                            rc.Length = Fields(3)
                            Me.DstCaissonPile1.Doshitsu.Rows.Add(rc)
                        End If
                    Next
                    ' The soil grid is bound again to the table's default view once the layers
                    ' have been added.
                    Me.grdDoshitsu.SetDataBinding(Me.DstCaissonPile1.Doshitsu.DefaultView, Nothing)
            End Select
        Next

        ' These calculations run only after every saved value has been restored, so they see the
        ' final selections.
        CalcAlpha()
        CalcBeta()

    End Sub
#End Region

#Region " Control Events "
    ''' <summary>
    ''' The styling is delegated to the shared module routine of the same name, which receives
    ''' SekoItem and the row event.
    ''' </summary>
    Private Sub grdSekoLineItem_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdSekoLineItem.LoadingRow
        '施工条件の作業員備考に適用する行のセルスタイルを設定する
        DaikaHyoCalcPlugin.modPluginFunction.grdSekoLineItem_LoadingRow(SekoItem, e)
    End Sub
#End Region

#Region " Private Methods "
    ''' <summary>
    ''' A工法のデータを設定する。
    ''' </summary>
    Private Sub SetAData()
        ' Each call adds one row per length band (0, 5, 10 and 15) with the L15 and L20
        ' coefficients. These four bands match the length choices SetLength offers for method A.
        SetADataTable(0, 0.34D, 0.41D)
        SetADataTable(5, 0.45D, 0.54D)
        SetADataTable(10, 0.56D, 0.67D)
        SetADataTable(15, 0.67D, 0.8D)
    End Sub

    ''' <summary>
    ''' A工法のデータを設定する。
    ''' </summary>
    ''' <param name="Length">長さ</param>
    Private Sub SetADataTable(ByVal Length As Integer, ByVal L15 As Decimal, ByVal L20 As Decimal)
        ' NewRow gives a detached row with the table's columns, and Rows.Add attaches it once its
        ' fields are set.
        Dim r As dstCaissonPile.ARow = Me.DstCaissonPile1.A.NewRow
        With r
            .Length = Length
            .L15 = L15
            .L20 = L20
        End With
        Me.DstCaissonPile1.A.Rows.Add(r)
    End Sub

    ''' <summary>
    ''' B１工法のデータを設定する。
    ''' </summary>
    Private Sub SetB1Data()
        ' B1 also has four bands, matching SetLength, and three coefficient columns, L25 to L35.
        SetB1DataTable(0, 0.73D, 0.77D, 0.82D)
        SetB1DataTable(5, 0.85D, 0.9D, 0.95D)
        SetB1DataTable(10, 0.97D, 1.03D, 1.09D)
        SetB1DataTable(15, 1.09D, 1.16D, 1.22D)
    End Sub

    ''' <summary>
    ''' B１工法のデータを設定する。
    ''' </summary>
    Private Sub SetB1DataTable(ByVal Length As Integer, ByVal L25 As Decimal, ByVal L30 As Decimal, ByVal L35 As Decimal)
        Dim r As dstCaissonPile.B1Row = Me.DstCaissonPile1.B1.NewRow
        With r
            .Length = Length
            .L25 = L25
            .L30 = L30
            .L35 = L35
        End With
        Me.DstCaissonPile1.B1.Rows.Add(r)
    End Sub

    ''' <summary>
    ''' B２工法のデータを設定する。
    ''' </summary>
    Private Sub SetB2Data()
        ' Nothing passed to a Decimal parameter becomes 0D, so in bands 0 to 15 the L25, L30 and
        ' L35 cells hold zero. Only bands 20 and above carry all ten columns.
        SetB2DataTable(0, Nothing, Nothing, Nothing, 1.06D, 1.13D, 1.23D, 1.32D, 1.45D, 1.6D, 1.76D)
        SetB2DataTable(5, Nothing, Nothing, Nothing, 1.16D, 1.23D, 1.33D, 1.43D, 1.57D, 1.74D, 1.91D)
        SetB2DataTable(10, Nothing, Nothing, Nothing, 1.2D, 1.28D, 1.38D, 1.49D, 1.63D, 1.81D, 1.99D)
        SetB2DataTable(15, Nothing, Nothing, Nothing, 1.23D, 1.31D, 1.42D, 1.52D, 1.67D, 1.86D, 2.04D)
        SetB2DataTable(20, 1.04D, 1.11D, 1.17D, 1.25D, 1.33D, 1.45D, 1.55D, 1.71D, 1.89D, 2.08D)
        SetB2DataTable(25, 1.06D, 1.13D, 1.19D, 1.27D, 1.36D, 1.47D, 1.58D, 1.73D, 1.92D, 2.11D)
        SetB2DataTable(30, 1.07D, 1.14D, 1.2D, 1.29D, 1.37D, 1.49D, 1.6D, 1.75D, 1.94D, 2.14D)
        SetB2DataTable(35, 1.08D, 1.15D, 1.22D, 1.3D, 1.39D, 1.5D, 1.61D, 1.77D, 1.97D, 2.16D)
    End Sub

    ''' <summary>
    ''' B２工法のデータを設定する。
    ''' </summary>
    ''' <param name="Length">長さ</param>
    Private Sub SetB2DataTable(ByVal Length As Integer, ByVal L25 As Decimal, ByVal L30 As Decimal, ByVal L35 As Decimal, _
                               ByVal L40 As Decimal, ByVal L45 As Decimal, ByVal L50 As Decimal, ByVal L55 As Decimal, _
                               ByVal L60 As Decimal, ByVal L65 As Decimal, ByVal L70 As Decimal)
        Dim r As dstCaissonPile.B2Row = Me.DstCaissonPile1.B2.NewRow
        With r
            .Length = Length
            .L25 = L25
            .L30 = L30
            .L35 = L35
            .L40 = L40
            .L45 = L45
            .L50 = L50
            .L55 = L55
            .L60 = L60
            .L65 = L65
            .L70 = L70
        End With
        Me.DstCaissonPile1.B2.Rows.Add(r)
    End Sub

    ''' <summary>
    ''' Ｃ工法のデータを設定する。
    ''' </summary>
    Private Sub SetCData()
        ' In the C table, bands 20 to 35 pass Nothing for L15, so L15 is stored as 0D there. The
        ' eight bands match the C length choices.
        SetCDataTable(0, 0.98D, 0.98D, 1.36D, 1.65D, 2.1D)
        SetCDataTable(5, 1.15D, 1.15D, 1.52D, 1.86D, 2.36D)
        SetCDataTable(10, 1.33D, 1.33D, 1.68D, 2.07D, 2.68D)
        SetCDataTable(15, 1.5D, 1.5D, 1.84D, 2.28D, 2.89D)
        SetCDataTable(20, Nothing, 1.67D, 2.0D, 2.49D, 3.16D)
        SetCDataTable(25, Nothing, 1.85D, 2.16D, 2.7D, 3.42D)
        SetCDataTable(30, Nothing, 2.02D, 2.32D, 2.91D, 3.69D)
        SetCDataTable(35, Nothing, 2.19D, 2.48D, 3.12D, 3.95D)
    End Sub

    ''' <summary>
    ''' Ｃ工法のデータを設定する。
    ''' </summary>
    ''' <param name="Length">長さ</param>
    Private Sub SetCDataTable(ByVal Length As Integer, ByVal L15 As Decimal, ByVal L25 As Decimal, _
                             ByVal L30 As Decimal, ByVal L35 As Decimal, ByVal L40 As Decimal)
        Dim r As dstCaissonPile.CRow = Me.DstCaissonPile1.C.NewRow
        With r
            .Length = Length
            .L15 = L15
            .L25 = L25
            .L30 = L30
            .L35 = L35
            .L40 = L40
        End With
        Me.DstCaissonPile1.C.Rows.Add(r)
    End Sub


#End Region

#Region " Option Control Events "
    ''' <summary>
    ''' CalcBeta runs first, then the length list is rebuilt, and only after that do the diameter
    ''' and D1 refresh, because they follow the new length choice.
    ''' </summary>
    Private Sub cmbMethod_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMethod.SelectedValueChanged
        CalcBeta()
        SetLength()
        SetDiameter()
        SetD1()
    End Sub

    Private Sub SetLength()
        ' The list is cleared before anything else, so that with no method selected it stays empty
        ' rather than keeping the previous method's bands.
        cmbLength.Items.Clear()
        If IsNothing(cmbMethod.SelectedValue) Then
            Exit Sub
        End If
        Select Case cmbMethod.SelectedValue
            ' A and B1 offer four bands up to 20, and B2 and C offer eight bands up to 40,
            ' matching the row counts of their coefficient tables. Each item's value is the band's
            ' lower limit, for example 5 for the band above 5 up to 10.
            Case "A", "B1"
                cmbLength.Items.Add("　　　　　　５以下", 0)
                cmbLength.Items.Add("　５を超え１０以下", 5)
                cmbLength.Items.Add("１０を超え１５以下", 10)
                cmbLength.Items.Add("１５を超え２０以下", 15)
                cmbLength.SelectStdItem()
            Case "B2", "C"
                cmbLength.Items.Add("　　　　　　５以下", 0)
                cmbLength.Items.Add("　５を超え１０以下", 5)
                cmbLength.Items.Add("１０を超え１５以下", 10)
                cmbLength.Items.Add("１５を超え２０以下", 15)
                cmbLength.Items.Add("２０を超え２５以下", 20)
                cmbLength.Items.Add("２５を超え３０以下", 25)
                cmbLength.Items.Add("３０を超え３５以下", 30)
                cmbLength.Items.Add("３５を超え４０以下", 35)
                cmbLength.SelectStdItem()
        End Select
    End Sub

    ''' <summary>
    ''' A change of length refreshes the diameter and D1 only, because CalcBeta is rerun on a method
    ''' change, not on a length change.
    ''' </summary>
    Private Sub cmbLength_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLength.SelectedValueChanged
        SetDiameter()
        SetD1()
    End Sub
#End Region

End Class
