Imports DaikaHyoCalcPlugin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDoshitsu
    Inherits DaikaHyoCalcPlugin.FormEx

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDoshitsu))
        Me.OfficeFormAdorner1 = New Janus.Windows.Ribbon.OfficeFormAdorner(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.UcButton5 = New DaikaHyoCalcPlugin.ucButton
        Me.btnCancel = New DaikaHyoCalcPlugin.ucButton
        Me.btnOK = New DaikaHyoCalcPlugin.ucButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.numLength = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbDoshitsu = New DaikaHyoCalcPlugin.ucComboBox
        Me.RibbonStatusBar1 = New Janus.Windows.Ribbon.RibbonStatusBar
        Me.lblMessage = New Janus.Windows.Ribbon.LabelCommand
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OfficeFormAdorner1
        '
        Me.OfficeFormAdorner1.Form = Me
        Me.OfficeFormAdorner1.Office2007CustomColor = System.Drawing.Color.Empty
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UcButton5)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnOK)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(389, 56)
        Me.Panel2.TabIndex = 6
        '
        'UcButton5
        '
        Me.UcButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcButton5.DualText = Nothing
        Me.UcButton5.DualTextFont = Nothing
        Me.UcButton5.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.UcButton5.DummyButton = True
        Me.UcButton5.ImageHorizontalAlignment = CType(1, Janus.Windows.EditControls.ImageHorizontalAlignment)
        Me.UcButton5.ImageSize = New System.Drawing.Size(32, 32)
        Me.UcButton5.ImageVerticalAlignment = CType(4, Janus.Windows.EditControls.ImageVerticalAlignment)
        Me.UcButton5.Location = New System.Drawing.Point(82, 0)
        Me.UcButton5.Message = Nothing
        Me.UcButton5.MessageLabelCommand = Nothing
        Me.UcButton5.MessageObject = Nothing
        Me.UcButton5.MessageToolStripStatusLabel = Nothing
        Me.UcButton5.Name = "UcButton5"
        Me.UcButton5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        Me.UcButton5.Size = New System.Drawing.Size(225, 56)
        Me.UcButton5.TabIndex = 1
        Me.UcButton5.TabStop = False
        Me.UcButton5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.DualText = Nothing
        Me.btnCancel.DualTextFont = Nothing
        Me.btnCancel.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnCancel.DummyButton = False
        Me.btnCancel.Icon = CType(resources.GetObject("btnCancel.Icon"), System.Drawing.Icon)
        Me.btnCancel.ImageHorizontalAlignment = CType(1, Janus.Windows.EditControls.ImageHorizontalAlignment)
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.ImageVerticalAlignment = CType(4, Janus.Windows.EditControls.ImageVerticalAlignment)
        Me.btnCancel.Location = New System.Drawing.Point(307, 0)
        Me.btnCancel.Message = "編集内容をキャンセルします。"
        Me.btnCancel.MessageLabelCommand = Nothing
        Me.btnCancel.MessageObject = Nothing
        Me.btnCancel.MessageToolStripStatusLabel = Nothing
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        Me.btnCancel.Size = New System.Drawing.Size(82, 56)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnOK.DualText = Nothing
        Me.btnOK.DualTextFont = Nothing
        Me.btnOK.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnOK.DummyButton = False
        Me.btnOK.Icon = CType(resources.GetObject("btnOK.Icon"), System.Drawing.Icon)
        Me.btnOK.ImageHorizontalAlignment = CType(1, Janus.Windows.EditControls.ImageHorizontalAlignment)
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.ImageVerticalAlignment = CType(4, Janus.Windows.EditControls.ImageVerticalAlignment)
        Me.btnOK.Location = New System.Drawing.Point(0, 0)
        Me.btnOK.Message = "編集内容を登録します。"
        Me.btnOK.MessageLabelCommand = Nothing
        Me.btnOK.MessageObject = Nothing
        Me.btnOK.MessageToolStripStatusLabel = Nothing
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        Me.btnOK.Size = New System.Drawing.Size(82, 56)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "登録"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UiTab1)
        Me.Panel1.Controls.Add(Me.RibbonStatusBar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(389, 100)
        Me.Panel1.TabIndex = 7
        '
        'UiTab1
        '
        Me.UiTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTab1.Location = New System.Drawing.Point(0, 0)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UiTab1.ShowTabs = False
        Me.UiTab1.Size = New System.Drawing.Size(389, 77)
        Me.UiTab1.TabIndex = 0
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.UiTab1.VisualStyle = CType(5, Janus.Windows.UI.Tab.TabVisualStyle)
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.Label4)
        Me.UiTabPage1.Controls.Add(Me.Label3)
        Me.UiTabPage1.Controls.Add(Me.numLength)
        Me.UiTabPage1.Controls.Add(Me.Label2)
        Me.UiTabPage1.Controls.Add(Me.cmbDoshitsu)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 1)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(387, 75)
        Me.UiTabPage1.Text = "New Tab"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(11, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "土質"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(345, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "(m)"
        '
        'numLength
        '
        Me.numLength.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.SelectAll
        Me.numLength.Location = New System.Drawing.Point(58, 42)
        Me.numLength.Message = Nothing
        Me.numLength.MessageLabelCommand = Nothing
        Me.numLength.MessageObject = Nothing
        Me.numLength.MessageToolStripStatusLabel = Nothing
        Me.numLength.Name = "numLength"
        Me.numLength.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numLength.Size = New System.Drawing.Size(281, 19)
        Me.numLength.SkipByLength = False
        Me.numLength.TabIndex = 3
        Me.numLength.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numLength.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(11, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "削孔長"
        '
        'cmbDoshitsu
        '
        Me.cmbDoshitsu.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.SelectAll
        Me.cmbDoshitsu.Initialize = False
        Me.cmbDoshitsu.Location = New System.Drawing.Point(58, 17)
        Me.cmbDoshitsu.Message = Nothing
        Me.cmbDoshitsu.MessageLabelCommand = Nothing
        Me.cmbDoshitsu.MessageObject = Nothing
        Me.cmbDoshitsu.MessageToolStripStatusLabel = Nothing
        Me.cmbDoshitsu.Name = "cmbDoshitsu"
        Me.cmbDoshitsu.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbDoshitsu.Size = New System.Drawing.Size(309, 19)
        Me.cmbDoshitsu.TabIndex = 1
        Me.cmbDoshitsu.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ImageSize = New System.Drawing.Size(16, 16)
        Me.RibbonStatusBar1.LeftPanelCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.lblMessage})
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 77)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Office2007ColorScheme = Janus.Windows.Ribbon.Office2007ColorScheme.Black
        Me.RibbonStatusBar1.Office2007CustomColor = System.Drawing.Color.Empty
        Me.RibbonStatusBar1.ShowToolTips = False
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(389, 23)
        Me.RibbonStatusBar1.SuperTipComponent.AutoPopDelay = 2000
        Me.RibbonStatusBar1.SuperTipComponent.ImageList = Nothing
        Me.RibbonStatusBar1.TabIndex = 1
        Me.RibbonStatusBar1.Text = "RibbonStatusBar1"
        Me.RibbonStatusBar1.UseCompatibleTextRendering = False
        '
        'lblMessage
        '
        Me.lblMessage.Key = "lblMessage"
        Me.lblMessage.Name = "LabelCommand1"
        Me.lblMessage.SuperTipSettings.ImageListProvider = Me.lblMessage
        Me.lblMessage.Text = ""
        '
        'frmDoshitsu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 156)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(397, 190)
        Me.MinimumSize = New System.Drawing.Size(397, 190)
        Me.MoveFocusNextKey = System.Windows.Forms.Keys.Enter
        Me.MoveFocusPrevKey = System.Windows.Forms.Keys.Escape
        Me.Name = "frmDoshitsu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "土質の編集"
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OfficeFormAdorner1 As Janus.Windows.Ribbon.OfficeFormAdorner
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UcButton5 As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents btnCancel As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents btnOK As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RibbonStatusBar1 As Janus.Windows.Ribbon.RibbonStatusBar
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lblMessage As Janus.Windows.Ribbon.LabelCommand
    Friend WithEvents cmbDoshitsu As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numLength As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
