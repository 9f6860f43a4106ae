' Holds the form's data fields and designer-created controls, and releases its component container
' when disposed; the constructor runs InitializeComponent.
Imports DaikaHyoCalcPlugin
Imports Janus.Windows.GridEX

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    ''' <summary>
    ''' Public fields let callers pass row arrays, tables and counts straight into the form, and
    ''' nothing checks them on assignment.
    ''' </summary>
    Public BugakariLineItemRow() As DataRow
    Public SekoLineItemEditTable As DataTable
    Public SekoLineItem As DataTable
    Public SekoItem As DataTable
    Public KikaiSonryo As DataTable
    Public SekisanSuryo As Integer
    Public SettingValue As DataTable
    Public SekoItemID As Integer
    Private Plugin As Plugin
    Private SettingValueRow() As DataRow
    Private Const StdSuryo As Integer = 1
    Private Length As Single = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the base
        ' form still releases its own resources.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), and
            ' only if one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls; assigning a new control to a field
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents cmbSmallBackhoe As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox13 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbOra As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents cmbMethod As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numD1 As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbDiameter As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbLength As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numBeta As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents grdDoshitsu As DaikaHyoCalcPlugin.ucGridEx
    Friend WithEvents UcGroupBox5 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbZappi As DaikaHyoCalcPlugin.ucComboBox

End Class
