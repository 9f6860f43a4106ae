''' <summary>
''' Checks the step pages and the first matches between boxes and line items. StepTests walks the
''' tabs with Next and Back and reads which buttons are enabled. MatchTests reads the match boxes
''' that a fresh plug-in fills, and shows that a match registered with OK comes back in a later run
''' within the same test folder. Each test's frmPlugin step ends with Cancel or 登録 so that Execute
''' can return.
''' </summary>
Public Class StepTests
    Inherits PluginTestBase

    <Fact>
    Public Sub NextWalksTheStepsAndBackGoesToThePageBefore()
        Dim BackAtStart As Boolean = True
        Dim LastPage As String = Nothing, PageAfterBack As String = Nothing
        Dim OkAtLast As Boolean, NextAtLast As Boolean = True
        Dim User As New UserSteps
        User.On(Of frmPlugin)(Sub(f)
                                  BackAtStart = f.btnBack.Enabled
                                  ' Four Next clicks from the first page reach the last one, where
                                  ' Next turns off and OK turns on; one Back from there lands on
                                  ' 数量計算.
                                  For i As Integer = 1 To 4
                                      f.btnNext.PerformClick()
                                  Next
                                  LastPage = f.tabStep.SelectedTab.Text
                                  OkAtLast = f.btnOK.Enabled
                                  NextAtLast = f.btnNext.Enabled
                                  f.btnBack.PerformClick()
                                  PageAfterBack = f.tabStep.SelectedTab.Text
                                  f.btnCancel.PerformClick()
                              End Sub)

        User.Execute()
        Assert.False(BackAtStart)
        Assert.Equal("数量反映", LastPage)
        Assert.True(OkAtLast)
        Assert.False(NextAtLast)
        Assert.Equal("数量計算", PageAfterBack)
    End Sub
End Class

Public Class MatchTests
    Inherits PluginTestBase

    <Fact>
    Public Sub WithNoSettingsABoxTakesTheLineItemNamedAsItsKey()
        ' Ora starts as an empty string, not Nothing, so Assert.Null proves that SelectedValue
        ' really was read as null.
        Dim FutsuSagyoin As String = Nothing, Ora As Object = "", OraText As String = Nothing
        Dim User As New UserSteps
        ' The row was only added, never accepted, so Delete removes it from the table outright,
        ' and cmbOra finds no line item named as its key.
        User.SekoLineItemEditTable.Select("ItemName = 'やぐら設置損料'")(0).Delete()
        User.On(Of frmPlugin)(Sub(f)
                                  FutsuSagyoin = f.cmbFutsuSagyoin.Text
                                  Ora = f.cmbOra.SelectedValue
                                  OraText = f.cmbOra.Text
                                  f.btnCancel.PerformClick()
                              End Sub)

        User.Execute()
        Assert.Equal("普通作業員", FutsuSagyoin)
        Assert.Null(Ora)
        Assert.Equal("", OraText)
    End Sub

    <Fact>
    Public Sub AMatchRegisteredWithOkIsPreselectedNextTime()
        Dim Registered As New UserSteps
        Registered.On(Of frmPlugin)(Sub(f)
                                        f.cmbSewayaku.SelectedValue = "交通誘導員"
                                        Register(f)
                                    End Sub)
        Assert.Equal(DialogResult.OK, Registered.Execute())

        Dim Sewayaku As String = Nothing, Crane As String = Nothing
        Dim Reopened As New UserSteps
        ' Reopened gets fresh tables, so the preselection comes back through the test's folder,
        ' which stays current for the whole test. The crane box, never changed, still shows the
        ' line item named as its key.
        Reopened.On(Of frmPlugin)(Sub(f)
                                      Sewayaku = f.cmbSewayaku.Text
                                      Crane = f.cmbCrane.Text
                                      f.btnCancel.PerformClick()
                                  End Sub)
        Reopened.Execute()
        Assert.Equal("交通誘導員", Sewayaku)
        Assert.Equal("ラフテレーンクレーン賃料", Crane)
    End Sub
End Class
