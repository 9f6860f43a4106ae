' Prepares the soil-type picker: edit reloads the two soil choices with their values, applies the
' caller's soil value and length, then focuses the combo.
Option Strict On
Option Explicit On 

Imports System.Data
Imports System.Math

Imports DaikaHyoCalcPlugin

Public Class frmDoshitsu

    ' @(h) frmDoshitsu.vb 〜土質の選択
    '
    'Title      : 土質の選択
    '
    'Module     : 工学事務所基礎工積算システム
    '
    'Language   : VB.NET ver.9.0
    '
    'Note       : このフォームは、杭耐力計算書の土質を選択する場合に使用する。
    '---------------------------------------------------------------------------

    Public Sub edit(ByVal Doshitsu As Double, ByVal Length As Single)

        ' Clearing first keeps repeated edit calls from duplicating the two entries.
        Me.cmbDoshitsu.Items.Clear()
        Me.cmbDoshitsu.Items.Add("砂および砂質土、粘性土、レキ質土（土）", 0.57)
        Me.cmbDoshitsu.Items.Add("岩塊・玉石混じり土、軟岩（Ⅰ）、（Ⅱ）、中硬岩、硬岩（岩）", 1.12)
        Me.cmbDoshitsu.SelectStdItem()

        ' For a Double, Nothing equals 0, so passing 0 keeps the SelectStdItem selection, while
        ' 1.12 selects the rock entry.
        If Doshitsu <> Nothing Then
            Me.cmbDoshitsu.SelectedValue = Doshitsu
        End If

        Me.numLength.Value = Length
        Me.cmbDoshitsu.Select()

    End Sub

End Class
