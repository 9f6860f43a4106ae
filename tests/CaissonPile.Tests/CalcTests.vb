''' <summary>
''' Checks the 数量計算 step of frmPlugin: which diameter bands a method and length class offer, and how
''' the soil layers entered through frmDoshitsu set alpha, beta, D and the length class. Each test
''' queues its steps on a UserSteps, which runs them in the order the windows open. The frmPlugin
''' step runs first. Each btnAdd click or double-click that opens a frmDoshitsu hands over to the
''' next queued frmDoshitsu step while the click waits. Cancel at the end closes the plug-in so
''' Execute can return.
''' </summary>
Public Class CalcTests
    Inherits PluginTestBase

    <Fact>
    Public Sub AMethodAndLengthClassOfferTheirDiameterBands()
        Dim B2Bands As String() = Nothing, B1Bands As String() = Nothing
        Dim D1 As Object = Nothing
        Dim User As New UserSteps
        User.On(Of frmPlugin)(Sub(f)
                                  GoToCalc(f)
                                  ' The length class is set after the method, because
                                  ' ASavedLengthTheMethodLacksOpensWithNoLengthOrBand shows that
                                  ' the lengths on offer depend on the method.
                                  f.cmbMethod.Text = "Ｂ工法－２"
                                  f.cmbLength.Text = "２０を超え２５以下"
                                  B2Bands = Texts(f.cmbDiameter)
                                  D1 = f.numD1.Value
                                  ' Switching the method keeps the length class picked above, and
                                  ' the band list read next is the one Ｂ工法－１ gives for it, whose
                                  ' first band matches Ｂ工法－２'s.
                                  f.cmbMethod.Text = "Ｂ工法－１"
                                  B1Bands = Texts(f.cmbDiameter)
                                  f.btnCancel.PerformClick()
                              End Sub)

        User.Execute()
        Assert.Equal(10, B2Bands.Length)
        Assert.Equal("２．５以上　３．０以下", B2Bands(0))
        ' A Decimal literal is needed because numD1.Value is a Decimal boxed into D1; the Double
        ' 1.04 would not equal it.
        Assert.Equal(1.04D, D1)
        Assert.Equal("２．５以上　３．０以下", B1Bands(0))
    End Sub

    <Fact>
    Public Sub SoilLayersGiveAlphaBetaTheLengthClassAndD()
        Dim Opened As New List(Of Object)
        Dim Alpha As Decimal, Beta As Decimal, D As Decimal, LengthClass As String = Nothing
        Dim AlphaAfterDelete As Decimal, ClassAfterDelete As String = Nothing
        Dim User As New UserSteps
        User.On(Of frmPlugin)(Sub(f)
                                  GoToCalc(f)
                                  ' Each click opens a modal frmDoshitsu and returns only after
                                  ' that window closes, so the values read below already include
                                  ' both layers.
                                  f.btnAdd.PerformClick()
                                  f.btnAdd.PerformClick()
                                  Alpha = f.numAlpha.Value
                                  Beta = f.numBeta.Value
                                  LengthClass = f.cmbLength.Text
                                  D = f.numD.Value
                                  ' Opens row 1, the 1.12 layer of length 6, for editing; the
                                  ' third frmDoshitsu step reads its values and cancels, so the
                                  ' layer stays as it was.
                                  DoubleClickRow(f.grdDoshitsu, 1)
                                  SelectRow(f.grdDoshitsu, 1)
                                  f.btnDelete.PerformClick()
                                  AlphaAfterDelete = f.numAlpha.Value
                                  ClassAfterDelete = f.cmbLength.Text
                                  f.btnCancel.PerformClick()
                              End Sub)
        User.On(Of frmDoshitsu)(Sub(d1)
                                    Opened.Add(d1.cmbDoshitsu.SelectedIndex)
                                    Opened.Add(d1.numLength.Value)
                                    EnterLayer(d1, 0.57, "4")
                                End Sub)
        User.On(Of frmDoshitsu)(Sub(d1) EnterLayer(d1, 1.12, "6"))
        User.On(Of frmDoshitsu)(Sub(d1)
                                    Opened.Add(d1.cmbDoshitsu.SelectedIndex)
                                    Opened.Add(d1.numLength.Value)
                                    d1.btnCancel.PerformClick()
                                End Sub)

        User.Execute()
        ' The window for a new layer opens with soil index 0 and length 0, while the edit window
        ' shows the row's soil at index 1 and length 6.
        Assert.Equal(New Object() {0, 0D, 1, 6D}, Opened.ToArray)
        ' The expected 0.9 matches (0.57×4 + 1.12×6) ÷ 10 = 9 ÷ 10, and the total length of 10
        ' falls in the class over 5 up to 10; after the second layer is deleted, only 0.57 over a
        ' length of 4 is left.
        Assert.Equal(0.9, Alpha, 3)
        Assert.Equal(23.45, Beta, 2)
        Assert.Equal("　５を超え１０以下", LengthClass)
        Assert.Equal(4.05, D, 3)
        Assert.Equal(0.57, AlphaAfterDelete, 3)
        Assert.Equal("　　　　　　５以下", ClassAfterDelete)
    End Sub

    <Fact>
    Public Sub DownMovesALayerAndCancelAddsNone()
        Dim AfterDown As Object() = Nothing, AfterCancel As Object() = Nothing
        Dim User As New UserSteps
        User.On(Of frmPlugin)(Sub(f)
                                  GoToCalc(f)
                                  f.btnAdd.PerformClick()
                                  f.btnAdd.PerformClick()
                                  SelectRow(f.grdDoshitsu, 0)
                                  f.btnDown.PerformClick()
                                  AfterDown = Shown(f.grdDoshitsu, "Length")
                                  f.btnAdd.PerformClick()
                                  AfterCancel = Shown(f.grdDoshitsu, "Length")
                                  f.btnCancel.PerformClick()
                              End Sub)
        User.On(Of frmDoshitsu)(Sub(d1) EnterLayer(d1, 0.57, "4"))
        User.On(Of frmDoshitsu)(Sub(d1) EnterLayer(d1, 1.12, "6"))
        User.On(Of frmDoshitsu)(Sub(d1) d1.btnCancel.PerformClick())

        User.Execute()
        ' Lengths come back as Single, hence the F suffix. Down on row 0 put the layer of 6 first,
        ' and the cancelled third window added no row.
        Assert.Equal(New Object() {6.0F, 4.0F}, AfterDown)
        Assert.Equal(AfterDown, AfterCancel)
    End Sub
End Class
