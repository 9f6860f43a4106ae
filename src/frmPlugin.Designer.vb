Partial Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim grdDoshitsu_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlugin))
        Dim grdSekoLineItem_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim UcGridEx1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.OfficeFormAdorner1 = New Janus.Windows.Ribbon.OfficeFormAdorner(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tabStep = New DaikaHyoCalcPlugin.ucTab
        Me.tabJinkenhi = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox9 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbTunnelTokushukou = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox6 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbFutsuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox7 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbTokushuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox8 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbSewayaku = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.tabZairyohi = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox5 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbZappi = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.tabUntentanka = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox13 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbOra = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox15 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbSmallBackhoe = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox12 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbClamShell = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox4 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbCrane = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.tabCalc = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox2 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.grdDoshitsu = New DaikaHyoCalcPlugin.ucGridEx
        Me.DstCaissonPile1 = New CaissonPile.dstCaissonPile
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmbDiameter = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbLength = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.numBeta = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.numD1 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbMethod = New DaikaHyoCalcPlugin.ucComboBox
        Me.lblDiameter = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.numAlpha = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.UcPanelAutoFit2 = New DaikaHyoCalcPlugin.ucPanelAutoFit
        Me.btnDown = New DaikaHyoCalcPlugin.ucButton
        Me.btnUp = New DaikaHyoCalcPlugin.ucButton
        Me.UcPanelAutoFit1 = New DaikaHyoCalcPlugin.ucPanelAutoFit
        Me.btnDelete = New DaikaHyoCalcPlugin.ucButton
        Me.btnAdd = New DaikaHyoCalcPlugin.ucButton
        Me.lblTd = New System.Windows.Forms.Label
        Me.numD = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tabShowGrid = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox16 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.grdSekoLineItem = New DaikaHyoCalcPlugin.ucGridEx
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGridEx1 = New DaikaHyoCalcPlugin.ucGridEx
        Me.DstPluginSetting1 = New DaikaHyoCalcPlugin.dstPluginSetting
        Me.tabMessage = New DaikaHyoCalcPlugin.ucTab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox1 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.lblStep6 = New System.Windows.Forms.Label
        Me.lblStep5 = New System.Windows.Forms.Label
        Me.lblStep4 = New System.Windows.Forms.Label
        Me.lblStep3 = New System.Windows.Forms.Label
        Me.lblStep2 = New System.Windows.Forms.Label
        Me.lblStep1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.UcButton5 = New DaikaHyoCalcPlugin.ucButton
        Me.btnCancel = New DaikaHyoCalcPlugin.ucButton
        Me.btnNext = New DaikaHyoCalcPlugin.ucButton
        Me.btnBack = New DaikaHyoCalcPlugin.ucButton
        Me.btnOK = New DaikaHyoCalcPlugin.ucButton
        Me.RibbonStatusBar1 = New Janus.Windows.Ribbon.RibbonStatusBar
        Me.lblMessage = New Janus.Windows.Ribbon.LabelCommand
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.tabStep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStep.SuspendLayout()
        Me.tabJinkenhi.SuspendLayout()
        CType(Me.UcGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox9.SuspendLayout()
        CType(Me.UcGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox6.SuspendLayout()
        CType(Me.UcGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox7.SuspendLayout()
        CType(Me.UcGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox8.SuspendLayout()
        Me.tabZairyohi.SuspendLayout()
        CType(Me.UcGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox5.SuspendLayout()
        Me.tabUntentanka.SuspendLayout()
        CType(Me.UcGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox13.SuspendLayout()
        CType(Me.UcGroupBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox15.SuspendLayout()
        CType(Me.UcGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox12.SuspendLayout()
        CType(Me.UcGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox4.SuspendLayout()
        Me.tabCalc.SuspendLayout()
        CType(Me.UcGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox2.SuspendLayout()
        CType(Me.grdDoshitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstCaissonPile1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcPanelAutoFit2.SuspendLayout()
        Me.UcPanelAutoFit1.SuspendLayout()
        Me.tabShowGrid.SuspendLayout()
        CType(Me.UcGroupBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox16.SuspendLayout()
        CType(Me.grdSekoLineItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.UcGridEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstPluginSetting1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMessage.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.UcGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OfficeFormAdorner1
        '
        Me.OfficeFormAdorner1.Form = Me
        Me.OfficeFormAdorner1.Office2007ColorScheme = Janus.Windows.Ribbon.Office2007ColorScheme.Black
        Me.OfficeFormAdorner1.Office2007CustomColor = System.Drawing.Color.Empty
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tabStep)
        Me.Panel1.Controls.Add(Me.tabMessage)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.RibbonStatusBar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(804, 674)
        Me.Panel1.TabIndex = 0
        '
        'tabStep
        '
        Me.tabStep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabStep.Location = New System.Drawing.Point(200, 56)
        Me.tabStep.Name = "tabStep"
        Me.tabStep.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        Me.tabStep.Size = New System.Drawing.Size(604, 595)
        Me.tabStep.TabIndex = 4
        Me.tabStep.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabJinkenhi, Me.tabZairyohi, Me.tabUntentanka, Me.tabCalc, Me.tabShowGrid, Me.UiTabPage2})
        Me.tabStep.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabJinkenhi
        '
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox9)
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox6)
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox7)
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox8)
        Me.tabJinkenhi.Controls.Add(Me.Label14)
        Me.tabJinkenhi.Controls.Add(Me.Label13)
        Me.tabJinkenhi.Controls.Add(Me.Label12)
        Me.tabJinkenhi.Location = New System.Drawing.Point(1, 20)
        Me.tabJinkenhi.Name = "tabJinkenhi"
        Me.tabJinkenhi.Size = New System.Drawing.Size(602, 574)
        Me.tabJinkenhi.Text = "人件費突合せ"
        '
        'UcGroupBox9
        '
        Me.UcGroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox9.Controls.Add(Me.cmbTunnelTokushukou)
        Me.UcGroupBox9.FadeIn = False
        Me.UcGroupBox9.Location = New System.Drawing.Point(5, 139)
        Me.UcGroupBox9.MinimumHeight = 100
        Me.UcGroupBox9.MinimumWidth = 200
        Me.UcGroupBox9.Name = "UcGroupBox9"
        Me.UcGroupBox9.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox9.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox9.SizeStep = 2
        Me.UcGroupBox9.TabIndex = 16
        Me.UcGroupBox9.Text = "トンネル特殊工"
        Me.UcGroupBox9.TimeStep = 100
        Me.UcGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbTunnelTokushukou
        '
        Me.cmbTunnelTokushukou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTunnelTokushukou.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbTunnelTokushukou.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbTunnelTokushukou.Initialize = False
        Me.cmbTunnelTokushukou.Location = New System.Drawing.Point(8, 18)
        Me.cmbTunnelTokushukou.Message = Nothing
        Me.cmbTunnelTokushukou.MessageLabelCommand = Nothing
        Me.cmbTunnelTokushukou.MessageObject = Nothing
        Me.cmbTunnelTokushukou.MessageToolStripStatusLabel = Nothing
        Me.cmbTunnelTokushukou.Name = "cmbTunnelTokushukou"
        Me.cmbTunnelTokushukou.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbTunnelTokushukou.Size = New System.Drawing.Size(574, 19)
        Me.cmbTunnelTokushukou.TabIndex = 0
        Me.cmbTunnelTokushukou.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UcGroupBox6
        '
        Me.UcGroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox6.Controls.Add(Me.cmbFutsuSagyoin)
        Me.UcGroupBox6.FadeIn = False
        Me.UcGroupBox6.Location = New System.Drawing.Point(5, 261)
        Me.UcGroupBox6.MinimumHeight = 100
        Me.UcGroupBox6.MinimumWidth = 200
        Me.UcGroupBox6.Name = "UcGroupBox6"
        Me.UcGroupBox6.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox6.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox6.SizeStep = 2
        Me.UcGroupBox6.TabIndex = 14
        Me.UcGroupBox6.Text = "普通作業員"
        Me.UcGroupBox6.TimeStep = 100
        Me.UcGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbFutsuSagyoin
        '
        Me.cmbFutsuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFutsuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbFutsuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbFutsuSagyoin.Initialize = False
        Me.cmbFutsuSagyoin.Location = New System.Drawing.Point(8, 18)
        Me.cmbFutsuSagyoin.Message = Nothing
        Me.cmbFutsuSagyoin.MessageLabelCommand = Nothing
        Me.cmbFutsuSagyoin.MessageObject = Nothing
        Me.cmbFutsuSagyoin.MessageToolStripStatusLabel = Nothing
        Me.cmbFutsuSagyoin.Name = "cmbFutsuSagyoin"
        Me.cmbFutsuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbFutsuSagyoin.Size = New System.Drawing.Size(574, 19)
        Me.cmbFutsuSagyoin.TabIndex = 0
        Me.cmbFutsuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UcGroupBox7
        '
        Me.UcGroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox7.Controls.Add(Me.cmbTokushuSagyoin)
        Me.UcGroupBox7.FadeIn = False
        Me.UcGroupBox7.Location = New System.Drawing.Point(5, 200)
        Me.UcGroupBox7.MinimumHeight = 100
        Me.UcGroupBox7.MinimumWidth = 200
        Me.UcGroupBox7.Name = "UcGroupBox7"
        Me.UcGroupBox7.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox7.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox7.SizeStep = 2
        Me.UcGroupBox7.TabIndex = 13
        Me.UcGroupBox7.Text = "特殊作業員"
        Me.UcGroupBox7.TimeStep = 100
        Me.UcGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbTokushuSagyoin
        '
        Me.cmbTokushuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTokushuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbTokushuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbTokushuSagyoin.Initialize = False
        Me.cmbTokushuSagyoin.Location = New System.Drawing.Point(8, 18)
        Me.cmbTokushuSagyoin.Message = Nothing
        Me.cmbTokushuSagyoin.MessageLabelCommand = Nothing
        Me.cmbTokushuSagyoin.MessageObject = Nothing
        Me.cmbTokushuSagyoin.MessageToolStripStatusLabel = Nothing
        Me.cmbTokushuSagyoin.Name = "cmbTokushuSagyoin"
        Me.cmbTokushuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbTokushuSagyoin.Size = New System.Drawing.Size(574, 19)
        Me.cmbTokushuSagyoin.TabIndex = 0
        Me.cmbTokushuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UcGroupBox8
        '
        Me.UcGroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox8.Controls.Add(Me.cmbSewayaku)
        Me.UcGroupBox8.FadeIn = False
        Me.UcGroupBox8.Location = New System.Drawing.Point(5, 78)
        Me.UcGroupBox8.MinimumHeight = 100
        Me.UcGroupBox8.MinimumWidth = 200
        Me.UcGroupBox8.Name = "UcGroupBox8"
        Me.UcGroupBox8.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox8.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox8.SizeStep = 2
        Me.UcGroupBox8.TabIndex = 12
        Me.UcGroupBox8.Text = "世話役"
        Me.UcGroupBox8.TimeStep = 100
        Me.UcGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbSewayaku
        '
        Me.cmbSewayaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSewayaku.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbSewayaku.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbSewayaku.Initialize = False
        Me.cmbSewayaku.Location = New System.Drawing.Point(8, 18)
        Me.cmbSewayaku.Message = Nothing
        Me.cmbSewayaku.MessageLabelCommand = Nothing
        Me.cmbSewayaku.MessageObject = Nothing
        Me.cmbSewayaku.MessageToolStripStatusLabel = Nothing
        Me.cmbSewayaku.Name = "cmbSewayaku"
        Me.cmbSewayaku.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbSewayaku.Size = New System.Drawing.Size(574, 19)
        Me.cmbSewayaku.TabIndex = 0
        Me.cmbSewayaku.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(11, 56)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(406, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(11, 40)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(239, 12)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(11, 24)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(210, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabZairyohi
        '
        Me.tabZairyohi.Controls.Add(Me.UcGroupBox5)
        Me.tabZairyohi.Controls.Add(Me.Label8)
        Me.tabZairyohi.Controls.Add(Me.Label9)
        Me.tabZairyohi.Controls.Add(Me.Label10)
        Me.tabZairyohi.Location = New System.Drawing.Point(1, 20)
        Me.tabZairyohi.Name = "tabZairyohi"
        Me.tabZairyohi.Size = New System.Drawing.Size(602, 574)
        Me.tabZairyohi.Text = "材料費突合せ"
        '
        'UcGroupBox5
        '
        Me.UcGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox5.Controls.Add(Me.cmbZappi)
        Me.UcGroupBox5.FadeIn = False
        Me.UcGroupBox5.Location = New System.Drawing.Point(5, 78)
        Me.UcGroupBox5.MinimumHeight = 100
        Me.UcGroupBox5.MinimumWidth = 200
        Me.UcGroupBox5.Name = "UcGroupBox5"
        Me.UcGroupBox5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox5.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox5.SizeStep = 2
        Me.UcGroupBox5.TabIndex = 10
        Me.UcGroupBox5.Text = "諸雑費"
        Me.UcGroupBox5.TimeStep = 100
        Me.UcGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbZappi
        '
        Me.cmbZappi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbZappi.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbZappi.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbZappi.Initialize = False
        Me.cmbZappi.Location = New System.Drawing.Point(8, 18)
        Me.cmbZappi.Message = Nothing
        Me.cmbZappi.MessageLabelCommand = Nothing
        Me.cmbZappi.MessageObject = Nothing
        Me.cmbZappi.MessageToolStripStatusLabel = Nothing
        Me.cmbZappi.Name = "cmbZappi"
        Me.cmbZappi.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbZappi.Size = New System.Drawing.Size(574, 19)
        Me.cmbZappi.TabIndex = 0
        Me.cmbZappi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(11, 56)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(406, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(11, 40)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(239, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(11, 24)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(210, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabUntentanka
        '
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox13)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox15)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox12)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox4)
        Me.tabUntentanka.Controls.Add(Me.Label11)
        Me.tabUntentanka.Controls.Add(Me.Label20)
        Me.tabUntentanka.Controls.Add(Me.Label21)
        Me.tabUntentanka.Location = New System.Drawing.Point(1, 20)
        Me.tabUntentanka.Name = "tabUntentanka"
        Me.tabUntentanka.Size = New System.Drawing.Size(602, 574)
        Me.tabUntentanka.Text = "運転単価突合せ"
        '
        'UcGroupBox13
        '
        Me.UcGroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox13.Controls.Add(Me.cmbOra)
        Me.UcGroupBox13.FadeIn = False
        Me.UcGroupBox13.Location = New System.Drawing.Point(5, 261)
        Me.UcGroupBox13.MinimumHeight = 100
        Me.UcGroupBox13.MinimumWidth = 200
        Me.UcGroupBox13.Name = "UcGroupBox13"
        Me.UcGroupBox13.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox13.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox13.SizeStep = 2
        Me.UcGroupBox13.TabIndex = 6
        Me.UcGroupBox13.Text = "やぐら設置"
        Me.UcGroupBox13.TimeStep = 100
        Me.UcGroupBox13.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbOra
        '
        Me.cmbOra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbOra.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbOra.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbOra.Initialize = False
        Me.cmbOra.Location = New System.Drawing.Point(8, 18)
        Me.cmbOra.Message = Nothing
        Me.cmbOra.MessageLabelCommand = Nothing
        Me.cmbOra.MessageObject = Nothing
        Me.cmbOra.MessageToolStripStatusLabel = Nothing
        Me.cmbOra.Name = "cmbOra"
        Me.cmbOra.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbOra.Size = New System.Drawing.Size(574, 19)
        Me.cmbOra.TabIndex = 0
        Me.cmbOra.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UcGroupBox15
        '
        Me.UcGroupBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox15.Controls.Add(Me.cmbSmallBackhoe)
        Me.UcGroupBox15.FadeIn = False
        Me.UcGroupBox15.Location = New System.Drawing.Point(5, 200)
        Me.UcGroupBox15.MinimumHeight = 100
        Me.UcGroupBox15.MinimumWidth = 200
        Me.UcGroupBox15.Name = "UcGroupBox15"
        Me.UcGroupBox15.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox15.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox15.SizeStep = 2
        Me.UcGroupBox15.TabIndex = 5
        Me.UcGroupBox15.Text = "小型バックホウ"
        Me.UcGroupBox15.TimeStep = 100
        Me.UcGroupBox15.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbSmallBackhoe
        '
        Me.cmbSmallBackhoe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSmallBackhoe.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbSmallBackhoe.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbSmallBackhoe.Initialize = False
        Me.cmbSmallBackhoe.Location = New System.Drawing.Point(8, 18)
        Me.cmbSmallBackhoe.Message = Nothing
        Me.cmbSmallBackhoe.MessageLabelCommand = Nothing
        Me.cmbSmallBackhoe.MessageObject = Nothing
        Me.cmbSmallBackhoe.MessageToolStripStatusLabel = Nothing
        Me.cmbSmallBackhoe.Name = "cmbSmallBackhoe"
        Me.cmbSmallBackhoe.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbSmallBackhoe.Size = New System.Drawing.Size(574, 19)
        Me.cmbSmallBackhoe.TabIndex = 0
        Me.cmbSmallBackhoe.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UcGroupBox12
        '
        Me.UcGroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox12.Controls.Add(Me.cmbClamShell)
        Me.UcGroupBox12.FadeIn = False
        Me.UcGroupBox12.Location = New System.Drawing.Point(5, 78)
        Me.UcGroupBox12.MinimumHeight = 100
        Me.UcGroupBox12.MinimumWidth = 200
        Me.UcGroupBox12.Name = "UcGroupBox12"
        Me.UcGroupBox12.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox12.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox12.SizeStep = 2
        Me.UcGroupBox12.TabIndex = 5
        Me.UcGroupBox12.Text = "クラムシェル"
        Me.UcGroupBox12.TimeStep = 100
        Me.UcGroupBox12.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbClamShell
        '
        Me.cmbClamShell.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbClamShell.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbClamShell.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbClamShell.Initialize = False
        Me.cmbClamShell.Location = New System.Drawing.Point(8, 18)
        Me.cmbClamShell.Message = Nothing
        Me.cmbClamShell.MessageLabelCommand = Nothing
        Me.cmbClamShell.MessageObject = Nothing
        Me.cmbClamShell.MessageToolStripStatusLabel = Nothing
        Me.cmbClamShell.Name = "cmbClamShell"
        Me.cmbClamShell.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbClamShell.Size = New System.Drawing.Size(574, 19)
        Me.cmbClamShell.TabIndex = 0
        Me.cmbClamShell.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UcGroupBox4
        '
        Me.UcGroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox4.Controls.Add(Me.cmbCrane)
        Me.UcGroupBox4.FadeIn = False
        Me.UcGroupBox4.Location = New System.Drawing.Point(5, 139)
        Me.UcGroupBox4.MinimumHeight = 100
        Me.UcGroupBox4.MinimumWidth = 200
        Me.UcGroupBox4.Name = "UcGroupBox4"
        Me.UcGroupBox4.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox4.Size = New System.Drawing.Size(592, 55)
        Me.UcGroupBox4.SizeStep = 2
        Me.UcGroupBox4.TabIndex = 4
        Me.UcGroupBox4.Text = "ラフテレーンクレーン"
        Me.UcGroupBox4.TimeStep = 100
        Me.UcGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbCrane
        '
        Me.cmbCrane.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCrane.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbCrane.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbCrane.Initialize = False
        Me.cmbCrane.Location = New System.Drawing.Point(8, 18)
        Me.cmbCrane.Message = Nothing
        Me.cmbCrane.MessageLabelCommand = Nothing
        Me.cmbCrane.MessageObject = Nothing
        Me.cmbCrane.MessageToolStripStatusLabel = Nothing
        Me.cmbCrane.Name = "cmbCrane"
        Me.cmbCrane.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbCrane.Size = New System.Drawing.Size(574, 19)
        Me.cmbCrane.TabIndex = 0
        Me.cmbCrane.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(11, 56)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(406, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(11, 40)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(239, 12)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(11, 24)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(210, 12)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabCalc
        '
        Me.tabCalc.Controls.Add(Me.UcGroupBox2)
        Me.tabCalc.Location = New System.Drawing.Point(1, 20)
        Me.tabCalc.Name = "tabCalc"
        Me.tabCalc.Size = New System.Drawing.Size(602, 574)
        Me.tabCalc.Text = "数量計算"
        '
        'UcGroupBox2
        '
        Me.UcGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox2.Controls.Add(Me.grdDoshitsu)
        Me.UcGroupBox2.Controls.Add(Me.Label22)
        Me.UcGroupBox2.Controls.Add(Me.Label19)
        Me.UcGroupBox2.Controls.Add(Me.cmbDiameter)
        Me.UcGroupBox2.Controls.Add(Me.Label17)
        Me.UcGroupBox2.Controls.Add(Me.cmbLength)
        Me.UcGroupBox2.Controls.Add(Me.Label16)
        Me.UcGroupBox2.Controls.Add(Me.numBeta)
        Me.UcGroupBox2.Controls.Add(Me.Label6)
        Me.UcGroupBox2.Controls.Add(Me.numD1)
        Me.UcGroupBox2.Controls.Add(Me.Label7)
        Me.UcGroupBox2.Controls.Add(Me.cmbMethod)
        Me.UcGroupBox2.Controls.Add(Me.lblDiameter)
        Me.UcGroupBox2.Controls.Add(Me.Label2)
        Me.UcGroupBox2.Controls.Add(Me.numAlpha)
        Me.UcGroupBox2.Controls.Add(Me.UcPanelAutoFit2)
        Me.UcGroupBox2.Controls.Add(Me.UcPanelAutoFit1)
        Me.UcGroupBox2.Controls.Add(Me.lblTd)
        Me.UcGroupBox2.Controls.Add(Me.numD)
        Me.UcGroupBox2.Controls.Add(Me.Label4)
        Me.UcGroupBox2.FadeIn = False
        Me.UcGroupBox2.Location = New System.Drawing.Point(5, 3)
        Me.UcGroupBox2.MinimumHeight = 100
        Me.UcGroupBox2.MinimumWidth = 200
        Me.UcGroupBox2.Name = "UcGroupBox2"
        Me.UcGroupBox2.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox2.Size = New System.Drawing.Size(592, 204)
        Me.UcGroupBox2.SizeStep = 2
        Me.UcGroupBox2.TabIndex = 0
        Me.UcGroupBox2.Text = "深礎杭1本当たり施工日数"
        Me.UcGroupBox2.TimeStep = 100
        Me.UcGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'grdDoshitsu
        '
        Me.grdDoshitsu.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.grdDoshitsu.AlternatingColors = True
        Me.grdDoshitsu.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grdDoshitsu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDoshitsu.ColumnAutoResize = True
        Me.grdDoshitsu.CtrlColumn = Nothing
        Me.grdDoshitsu.DataFont = Nothing
        Me.grdDoshitsu.DataMember = "Doshitsu"
        Me.grdDoshitsu.DataSource = Me.DstCaissonPile1
        grdDoshitsu_DesignTimeLayout.LayoutString = resources.GetString("grdDoshitsu_DesignTimeLayout.LayoutString")
        Me.grdDoshitsu.DesignTimeLayout = grdDoshitsu_DesignTimeLayout
        Me.grdDoshitsu.EmptyRows = True
        Me.grdDoshitsu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.grdDoshitsu.GroupByBoxVisible = False
        Me.grdDoshitsu.HeaderFont = Nothing
        Me.grdDoshitsu.HeaderPrint = True
        Me.grdDoshitsu.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdDoshitsu.LeftMargin = 0.0!
        Me.grdDoshitsu.Location = New System.Drawing.Point(337, 93)
        Me.grdDoshitsu.Message = Nothing
        Me.grdDoshitsu.MessageLabelCommand = Nothing
        Me.grdDoshitsu.MessageObject = Nothing
        Me.grdDoshitsu.MessageToolStripStatusLabel = Nothing
        Me.grdDoshitsu.Name = "grdDoshitsu"
        Me.grdDoshitsu.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Silver
        Me.grdDoshitsu.PrintHeight = 0.0!
        Me.grdDoshitsu.PrintWidth = 0.0!
        Me.grdDoshitsu.RowHeight = 3
        Me.grdDoshitsu.SelectedFormatStyle.BackColor = System.Drawing.Color.SkyBlue
        Me.grdDoshitsu.Size = New System.Drawing.Size(240, 85)
        Me.grdDoshitsu.SortID = "SortID"
        Me.grdDoshitsu.TabIndex = 56
        Me.grdDoshitsu.TagCount = 11
        Me.grdDoshitsu.TagLine = False
        Me.grdDoshitsu.TopMargin = 0.0!
        Me.grdDoshitsu.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'DstCaissonPile1
        '
        Me.DstCaissonPile1.DataSetName = "dstCaissonPile"
        Me.DstCaissonPile1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(255, 147)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 12)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "（ｍ）"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 147)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 53
        Me.Label19.Text = "掘削深"
        '
        'cmbDiameter
        '
        Me.cmbDiameter.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDiameter.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbDiameter.Initialize = False
        Me.cmbDiameter.Location = New System.Drawing.Point(120, 168)
        Me.cmbDiameter.Message = Nothing
        Me.cmbDiameter.MessageLabelCommand = Nothing
        Me.cmbDiameter.MessageObject = Nothing
        Me.cmbDiameter.MessageToolStripStatusLabel = Nothing
        Me.cmbDiameter.Name = "cmbDiameter"
        Me.cmbDiameter.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbDiameter.Size = New System.Drawing.Size(129, 19)
        Me.cmbDiameter.TabIndex = 52
        Me.cmbDiameter.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(255, 172)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 12)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "（ｍ）"
        '
        'cmbLength
        '
        Me.cmbLength.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbLength.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbLength.Initialize = False
        Me.cmbLength.Location = New System.Drawing.Point(120, 143)
        Me.cmbLength.Message = Nothing
        Me.cmbLength.MessageLabelCommand = Nothing
        Me.cmbLength.MessageObject = Nothing
        Me.cmbLength.MessageToolStripStatusLabel = Nothing
        Me.cmbLength.Name = "cmbLength"
        Me.cmbLength.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbLength.Size = New System.Drawing.Size(129, 19)
        Me.cmbLength.TabIndex = 49
        Me.cmbLength.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 12)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "諸雑費率（β）"
        '
        'numBeta
        '
        Me.numBeta.BackColor = System.Drawing.SystemColors.Info
        Me.numBeta.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.DoNothing
        Me.numBeta.Location = New System.Drawing.Point(120, 68)
        Me.numBeta.Message = Nothing
        Me.numBeta.MessageLabelCommand = Nothing
        Me.numBeta.MessageObject = Nothing
        Me.numBeta.MessageToolStripStatusLabel = Nothing
        Me.numBeta.Name = "numBeta"
        Me.numBeta.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Silver
        Me.numBeta.ReadOnly = True
        Me.numBeta.Size = New System.Drawing.Size(129, 19)
        Me.numBeta.SkipByLength = False
        Me.numBeta.TabIndex = 47
        Me.numBeta.TabStop = False
        Me.numBeta.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numBeta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 12)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "施工日数（ｄ１）"
        '
        'numD1
        '
        Me.numD1.BackColor = System.Drawing.SystemColors.Info
        Me.numD1.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.DoNothing
        Me.numD1.Location = New System.Drawing.Point(120, 93)
        Me.numD1.Message = Nothing
        Me.numD1.MessageLabelCommand = Nothing
        Me.numD1.MessageObject = Nothing
        Me.numD1.MessageToolStripStatusLabel = Nothing
        Me.numD1.Name = "numD1"
        Me.numD1.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Silver
        Me.numD1.ReadOnly = True
        Me.numD1.Size = New System.Drawing.Size(129, 19)
        Me.numD1.SkipByLength = False
        Me.numD1.TabIndex = 45
        Me.numD1.TabStop = False
        Me.numD1.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numD1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "工法"
        '
        'cmbMethod
        '
        Me.cmbMethod.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbMethod.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.DoNothing
        Me.cmbMethod.Initialize = False
        Me.cmbMethod.Location = New System.Drawing.Point(120, 118)
        Me.cmbMethod.Message = Nothing
        Me.cmbMethod.MessageLabelCommand = Nothing
        Me.cmbMethod.MessageObject = Nothing
        Me.cmbMethod.MessageToolStripStatusLabel = Nothing
        Me.cmbMethod.Name = "cmbMethod"
        Me.cmbMethod.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.cmbMethod.Size = New System.Drawing.Size(129, 19)
        Me.cmbMethod.TabIndex = 43
        Me.cmbMethod.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblDiameter
        '
        Me.lblDiameter.AutoSize = True
        Me.lblDiameter.Location = New System.Drawing.Point(6, 172)
        Me.lblDiameter.Name = "lblDiameter"
        Me.lblDiameter.Size = New System.Drawing.Size(29, 12)
        Me.lblDiameter.TabIndex = 34
        Me.lblDiameter.Text = "杭径"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 12)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "土質係数（α）"
        '
        'numAlpha
        '
        Me.numAlpha.BackColor = System.Drawing.SystemColors.Info
        Me.numAlpha.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.DoNothing
        Me.numAlpha.Location = New System.Drawing.Point(120, 43)
        Me.numAlpha.Message = Nothing
        Me.numAlpha.MessageLabelCommand = Nothing
        Me.numAlpha.MessageObject = Nothing
        Me.numAlpha.MessageToolStripStatusLabel = Nothing
        Me.numAlpha.Name = "numAlpha"
        Me.numAlpha.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Silver
        Me.numAlpha.ReadOnly = True
        Me.numAlpha.Size = New System.Drawing.Size(129, 19)
        Me.numAlpha.SkipByLength = False
        Me.numAlpha.TabIndex = 26
        Me.numAlpha.TabStop = False
        Me.numAlpha.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numAlpha.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UcPanelAutoFit2
        '
        Me.UcPanelAutoFit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcPanelAutoFit2.Controls.Add(Me.btnDown)
        Me.UcPanelAutoFit2.Controls.Add(Me.btnUp)
        Me.UcPanelAutoFit2.Location = New System.Drawing.Point(457, 43)
        Me.UcPanelAutoFit2.Name = "UcPanelAutoFit2"
        Me.UcPanelAutoFit2.Size = New System.Drawing.Size(120, 50)
        Me.UcPanelAutoFit2.TabIndex = 24
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.DualText = Nothing
        Me.btnDown.DualTextFont = Nothing
        Me.btnDown.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnDown.DummyButton = False
        Me.btnDown.Icon = CType(resources.GetObject("btnDown.Icon"), System.Drawing.Icon)
        Me.btnDown.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnDown.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnDown.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.btnDown.Location = New System.Drawing.Point(60, 0)
        Me.btnDown.Message = "1つ下へ移動します。"
        Me.btnDown.MessageLabelCommand = Nothing
        Me.btnDown.MessageObject = Nothing
        Me.btnDown.MessageToolStripStatusLabel = Nothing
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.btnDown.Size = New System.Drawing.Size(60, 50)
        Me.btnDown.TabIndex = 1
        Me.btnDown.TabStop = False
        Me.btnDown.Text = "下へ"
        Me.btnDown.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnUp.DualText = Nothing
        Me.btnUp.DualTextFont = Nothing
        Me.btnUp.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnUp.DummyButton = False
        Me.btnUp.Icon = CType(resources.GetObject("btnUp.Icon"), System.Drawing.Icon)
        Me.btnUp.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnUp.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnUp.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.btnUp.Location = New System.Drawing.Point(0, 0)
        Me.btnUp.Message = "1つ上へ移動します。"
        Me.btnUp.MessageLabelCommand = Nothing
        Me.btnUp.MessageObject = Nothing
        Me.btnUp.MessageToolStripStatusLabel = Nothing
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.btnUp.Size = New System.Drawing.Size(60, 50)
        Me.btnUp.TabIndex = 0
        Me.btnUp.TabStop = False
        Me.btnUp.Text = "上へ"
        Me.btnUp.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UcPanelAutoFit1
        '
        Me.UcPanelAutoFit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcPanelAutoFit1.Controls.Add(Me.btnDelete)
        Me.UcPanelAutoFit1.Controls.Add(Me.btnAdd)
        Me.UcPanelAutoFit1.Location = New System.Drawing.Point(337, 43)
        Me.UcPanelAutoFit1.Name = "UcPanelAutoFit1"
        Me.UcPanelAutoFit1.Size = New System.Drawing.Size(120, 50)
        Me.UcPanelAutoFit1.TabIndex = 23
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.DualText = Nothing
        Me.btnDelete.DualTextFont = Nothing
        Me.btnDelete.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnDelete.DummyButton = False
        Me.btnDelete.Icon = CType(resources.GetObject("btnDelete.Icon"), System.Drawing.Icon)
        Me.btnDelete.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnDelete.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnDelete.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.btnDelete.Location = New System.Drawing.Point(60, 0)
        Me.btnDelete.Message = "土質を削除します。"
        Me.btnDelete.MessageLabelCommand = Nothing
        Me.btnDelete.MessageObject = Nothing
        Me.btnDelete.MessageToolStripStatusLabel = Nothing
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.btnDelete.Size = New System.Drawing.Size(60, 50)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.TabStop = False
        Me.btnDelete.Text = "削除"
        Me.btnDelete.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnAdd
        '
        Me.btnAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAdd.DualText = Nothing
        Me.btnAdd.DualTextFont = Nothing
        Me.btnAdd.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnAdd.DummyButton = False
        Me.btnAdd.Icon = CType(resources.GetObject("btnAdd.Icon"), System.Drawing.Icon)
        Me.btnAdd.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnAdd.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnAdd.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.btnAdd.Location = New System.Drawing.Point(0, 0)
        Me.btnAdd.Message = "土質を追加します。"
        Me.btnAdd.MessageLabelCommand = Nothing
        Me.btnAdd.MessageObject = Nothing
        Me.btnAdd.MessageToolStripStatusLabel = Nothing
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.btnAdd.Size = New System.Drawing.Size(60, 50)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.TabStop = False
        Me.btnAdd.Text = "追加"
        Me.btnAdd.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblTd
        '
        Me.lblTd.AutoSize = True
        Me.lblTd.Location = New System.Drawing.Point(272, 21)
        Me.lblTd.Name = "lblTd"
        Me.lblTd.Size = New System.Drawing.Size(159, 12)
        Me.lblTd.TabIndex = 2
        Me.lblTd.Text = "　=　α　×　ｄ１　×　ｌ　(日/本)"
        '
        'numD
        '
        Me.numD.BackColor = System.Drawing.SystemColors.Info
        Me.numD.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.DoNothing
        Me.numD.Location = New System.Drawing.Point(166, 17)
        Me.numD.Message = Nothing
        Me.numD.MessageLabelCommand = Nothing
        Me.numD.MessageObject = Nothing
        Me.numD.MessageToolStripStatusLabel = Nothing
        Me.numD.Name = "numD"
        Me.numD.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Silver
        Me.numD.ReadOnly = True
        Me.numD.Size = New System.Drawing.Size(100, 19)
        Me.numD.SkipByLength = False
        Me.numD.TabIndex = 1
        Me.numD.TabStop = False
        Me.numD.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numD.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(154, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "深礎杭1本当たり施工日数（d）"
        '
        'tabShowGrid
        '
        Me.tabShowGrid.Controls.Add(Me.UcGroupBox16)
        Me.tabShowGrid.Location = New System.Drawing.Point(1, 20)
        Me.tabShowGrid.Name = "tabShowGrid"
        Me.tabShowGrid.Size = New System.Drawing.Size(685, 591)
        Me.tabShowGrid.Text = "数量反映"
        '
        'UcGroupBox16
        '
        Me.UcGroupBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox16.Controls.Add(Me.grdSekoLineItem)
        Me.UcGroupBox16.FadeIn = False
        Me.UcGroupBox16.Location = New System.Drawing.Point(5, 3)
        Me.UcGroupBox16.MinimumHeight = 100
        Me.UcGroupBox16.MinimumWidth = 200
        Me.UcGroupBox16.Name = "UcGroupBox16"
        Me.UcGroupBox16.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox16.Size = New System.Drawing.Size(675, 585)
        Me.UcGroupBox16.SizeStep = 2
        Me.UcGroupBox16.TabIndex = 9
        Me.UcGroupBox16.Text = "計算結果"
        Me.UcGroupBox16.TimeStep = 100
        Me.UcGroupBox16.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'grdSekoLineItem
        '
        Me.grdSekoLineItem.AlternatingColors = True
        Me.grdSekoLineItem.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grdSekoLineItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSekoLineItem.ColumnAutoResize = True
        Me.grdSekoLineItem.ColumnSetHeaders = Janus.Windows.GridEX.InheritableBoolean.False
        Me.grdSekoLineItem.CtrlColumn = Nothing
        Me.grdSekoLineItem.DataFont = Nothing
        grdSekoLineItem_DesignTimeLayout.LayoutString = resources.GetString("grdSekoLineItem_DesignTimeLayout.LayoutString")
        Me.grdSekoLineItem.DesignTimeLayout = grdSekoLineItem_DesignTimeLayout
        Me.grdSekoLineItem.EmptyRows = True
        Me.grdSekoLineItem.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.grdSekoLineItem.GroupByBoxVisible = False
        Me.grdSekoLineItem.HeaderFont = Nothing
        Me.grdSekoLineItem.HeaderPrint = True
        Me.grdSekoLineItem.LeftMargin = 0.0!
        Me.grdSekoLineItem.Location = New System.Drawing.Point(6, 18)
        Me.grdSekoLineItem.Message = Nothing
        Me.grdSekoLineItem.MessageLabelCommand = Nothing
        Me.grdSekoLineItem.MessageObject = Nothing
        Me.grdSekoLineItem.MessageToolStripStatusLabel = Nothing
        Me.grdSekoLineItem.Name = "grdSekoLineItem"
        Me.grdSekoLineItem.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Silver
        Me.grdSekoLineItem.PrintHeight = 0.0!
        Me.grdSekoLineItem.PrintWidth = 0.0!
        Me.grdSekoLineItem.RowHeight = 3
        Me.grdSekoLineItem.Size = New System.Drawing.Size(663, 561)
        Me.grdSekoLineItem.SortID = "SortID"
        Me.grdSekoLineItem.TabIndex = 0
        Me.grdSekoLineItem.TagCount = 11
        Me.grdSekoLineItem.TagLine = False
        Me.grdSekoLineItem.TopMargin = 0.0!
        Me.grdSekoLineItem.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.UcGridEx1)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 20)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(548, 378)
        Me.UiTabPage2.Text = "New Tab"
        '
        'UcGridEx1
        '
        Me.UcGridEx1.CtrlColumn = Nothing
        Me.UcGridEx1.DataFont = Nothing
        Me.UcGridEx1.DataSource = Me.DstPluginSetting1
        UcGridEx1_DesignTimeLayout.LayoutString = resources.GetString("UcGridEx1_DesignTimeLayout.LayoutString")
        Me.UcGridEx1.DesignTimeLayout = UcGridEx1_DesignTimeLayout
        Me.UcGridEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcGridEx1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcGridEx1.GroupByBoxVisible = False
        Me.UcGridEx1.HeaderFont = Nothing
        Me.UcGridEx1.HeaderPrint = True
        Me.UcGridEx1.Hierarchical = True
        Me.UcGridEx1.LeftMargin = 0.0!
        Me.UcGridEx1.Location = New System.Drawing.Point(0, 0)
        Me.UcGridEx1.Message = Nothing
        Me.UcGridEx1.MessageLabelCommand = Nothing
        Me.UcGridEx1.MessageObject = Nothing
        Me.UcGridEx1.MessageToolStripStatusLabel = Nothing
        Me.UcGridEx1.Name = "UcGridEx1"
        Me.UcGridEx1.PrintHeight = 0.0!
        Me.UcGridEx1.PrintWidth = 0.0!
        Me.UcGridEx1.RowHeight = 3
        Me.UcGridEx1.Size = New System.Drawing.Size(548, 378)
        Me.UcGridEx1.SortID = "SortID"
        Me.UcGridEx1.TabIndex = 0
        Me.UcGridEx1.TagCount = 11
        Me.UcGridEx1.TagLine = False
        Me.UcGridEx1.TopMargin = 0.0!
        '
        'DstPluginSetting1
        '
        Me.DstPluginSetting1.DataSetName = "dstPluginSetting"
        Me.DstPluginSetting1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabMessage
        '
        Me.tabMessage.Dock = System.Windows.Forms.DockStyle.Left
        Me.tabMessage.Location = New System.Drawing.Point(0, 56)
        Me.tabMessage.Name = "tabMessage"
        Me.tabMessage.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        Me.tabMessage.Size = New System.Drawing.Size(200, 595)
        Me.tabMessage.TabIndex = 3
        Me.tabMessage.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.tabMessage.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.UcGroupBox1)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 20)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(198, 574)
        Me.UiTabPage1.Text = "New Tab"
        '
        'UcGroupBox1
        '
        Me.UcGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox1.Controls.Add(Me.lblStep6)
        Me.UcGroupBox1.Controls.Add(Me.lblStep5)
        Me.UcGroupBox1.Controls.Add(Me.lblStep4)
        Me.UcGroupBox1.Controls.Add(Me.lblStep3)
        Me.UcGroupBox1.Controls.Add(Me.lblStep2)
        Me.UcGroupBox1.Controls.Add(Me.lblStep1)
        Me.UcGroupBox1.FadeIn = False
        Me.UcGroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.UcGroupBox1.MinimumHeight = 100
        Me.UcGroupBox1.MinimumWidth = 200
        Me.UcGroupBox1.Name = "UcGroupBox1"
        Me.UcGroupBox1.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcGroupBox1.Size = New System.Drawing.Size(192, 568)
        Me.UcGroupBox1.SizeStep = 2
        Me.UcGroupBox1.TabIndex = 0
        Me.UcGroupBox1.Text = "ステップ"
        Me.UcGroupBox1.TimeStep = 100
        Me.UcGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lblStep6
        '
        Me.lblStep6.AutoSize = True
        Me.lblStep6.Location = New System.Drawing.Point(8, 101)
        Me.lblStep6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep6.Name = "lblStep6"
        Me.lblStep6.Size = New System.Drawing.Size(29, 12)
        Me.lblStep6.TabIndex = 5
        Me.lblStep6.Text = "登録"
        '
        'lblStep5
        '
        Me.lblStep5.AutoSize = True
        Me.lblStep5.Location = New System.Drawing.Point(8, 85)
        Me.lblStep5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep5.Name = "lblStep5"
        Me.lblStep5.Size = New System.Drawing.Size(53, 12)
        Me.lblStep5.TabIndex = 4
        Me.lblStep5.Text = "数量反映"
        '
        'lblStep4
        '
        Me.lblStep4.AutoSize = True
        Me.lblStep4.Location = New System.Drawing.Point(8, 69)
        Me.lblStep4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep4.Name = "lblStep4"
        Me.lblStep4.Size = New System.Drawing.Size(53, 12)
        Me.lblStep4.TabIndex = 3
        Me.lblStep4.Text = "数量計算"
        '
        'lblStep3
        '
        Me.lblStep3.AutoSize = True
        Me.lblStep3.Location = New System.Drawing.Point(8, 53)
        Me.lblStep3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.Size = New System.Drawing.Size(147, 12)
        Me.lblStep3.TabIndex = 2
        Me.lblStep3.Text = "項目突合せ（機械運転単価）"
        '
        'lblStep2
        '
        Me.lblStep2.AutoSize = True
        Me.lblStep2.Location = New System.Drawing.Point(8, 37)
        Me.lblStep2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.Size = New System.Drawing.Size(111, 12)
        Me.lblStep2.TabIndex = 1
        Me.lblStep2.Text = "項目突合せ（材料費）"
        '
        'lblStep1
        '
        Me.lblStep1.AutoSize = True
        Me.lblStep1.Location = New System.Drawing.Point(8, 21)
        Me.lblStep1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.Size = New System.Drawing.Size(111, 12)
        Me.lblStep1.TabIndex = 0
        Me.lblStep1.Text = "項目突合せ（労務費）"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UcButton5)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnNext)
        Me.Panel2.Controls.Add(Me.btnBack)
        Me.Panel2.Controls.Add(Me.btnOK)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(804, 56)
        Me.Panel2.TabIndex = 5
        '
        'UcButton5
        '
        Me.UcButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcButton5.DualText = Nothing
        Me.UcButton5.DualTextFont = Nothing
        Me.UcButton5.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.UcButton5.DummyButton = True
        Me.UcButton5.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.UcButton5.ImageSize = New System.Drawing.Size(32, 32)
        Me.UcButton5.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.UcButton5.Location = New System.Drawing.Point(246, 0)
        Me.UcButton5.Message = Nothing
        Me.UcButton5.MessageLabelCommand = Nothing
        Me.UcButton5.MessageObject = Nothing
        Me.UcButton5.MessageToolStripStatusLabel = Nothing
        Me.UcButton5.Name = "UcButton5"
        Me.UcButton5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.UcButton5.Size = New System.Drawing.Size(476, 56)
        Me.UcButton5.TabIndex = 4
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
        Me.btnCancel.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.btnCancel.Location = New System.Drawing.Point(722, 0)
        Me.btnCancel.Message = "編集内容をキャンセルします。"
        Me.btnCancel.MessageLabelCommand = Nothing
        Me.btnCancel.MessageObject = Nothing
        Me.btnCancel.MessageToolStripStatusLabel = Nothing
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.btnCancel.Size = New System.Drawing.Size(82, 56)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnNext
        '
        Me.btnNext.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnNext.DualText = Nothing
        Me.btnNext.DualTextFont = Nothing
        Me.btnNext.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnNext.DummyButton = False
        Me.btnNext.Icon = CType(resources.GetObject("btnNext.Icon"), System.Drawing.Icon)
        Me.btnNext.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.btnNext.Location = New System.Drawing.Point(164, 0)
        Me.btnNext.Message = "次のステップへ進みます。"
        Me.btnNext.MessageLabelCommand = Nothing
        Me.btnNext.MessageObject = Nothing
        Me.btnNext.MessageToolStripStatusLabel = Nothing
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.btnNext.Size = New System.Drawing.Size(82, 56)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "次へ"
        Me.btnNext.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnBack
        '
        Me.btnBack.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnBack.DualText = Nothing
        Me.btnBack.DualTextFont = Nothing
        Me.btnBack.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnBack.DummyButton = False
        Me.btnBack.Icon = CType(resources.GetObject("btnBack.Icon"), System.Drawing.Icon)
        Me.btnBack.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnBack.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnBack.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.btnBack.Location = New System.Drawing.Point(82, 0)
        Me.btnBack.Message = "前のステップへ戻ります。"
        Me.btnBack.MessageLabelCommand = Nothing
        Me.btnBack.MessageObject = Nothing
        Me.btnBack.MessageToolStripStatusLabel = Nothing
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.btnBack.Size = New System.Drawing.Size(82, 56)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "戻る"
        Me.btnBack.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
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
        Me.btnOK.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Middle
        Me.btnOK.Location = New System.Drawing.Point(0, 0)
        Me.btnOK.Message = "編集内容を登録します。"
        Me.btnOK.MessageLabelCommand = Nothing
        Me.btnOK.MessageObject = Nothing
        Me.btnOK.MessageToolStripStatusLabel = Nothing
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Silver
        Me.btnOK.Size = New System.Drawing.Size(82, 56)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "登録"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ImageSize = New System.Drawing.Size(16, 16)
        Me.RibbonStatusBar1.LeftPanelCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.lblMessage})
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 651)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Office2007ColorScheme = Janus.Windows.Ribbon.Office2007ColorScheme.Silver
        Me.RibbonStatusBar1.Office2007CustomColor = System.Drawing.Color.Empty
        Me.RibbonStatusBar1.ShowToolTips = False
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(804, 23)
        Me.RibbonStatusBar1.SuperTipComponent.AutoPopDelay = 2000
        Me.RibbonStatusBar1.SuperTipComponent.ImageList = Nothing
        Me.RibbonStatusBar1.TabIndex = 2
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
        'frmPlugin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 674)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(812, 708)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(812, 708)
        Me.MoveFocusNextKey = System.Windows.Forms.Keys.Enter
        Me.MoveFocusPrevKey = System.Windows.Forms.Keys.Escape
        Me.Name = "frmPlugin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmBasePlugin"
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.tabStep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStep.ResumeLayout(False)
        Me.tabJinkenhi.ResumeLayout(False)
        Me.tabJinkenhi.PerformLayout()
        CType(Me.UcGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox9.ResumeLayout(False)
        CType(Me.UcGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox6.ResumeLayout(False)
        CType(Me.UcGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox7.ResumeLayout(False)
        CType(Me.UcGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox8.ResumeLayout(False)
        Me.tabZairyohi.ResumeLayout(False)
        Me.tabZairyohi.PerformLayout()
        CType(Me.UcGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox5.ResumeLayout(False)
        Me.tabUntentanka.ResumeLayout(False)
        Me.tabUntentanka.PerformLayout()
        CType(Me.UcGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox13.ResumeLayout(False)
        CType(Me.UcGroupBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox15.ResumeLayout(False)
        CType(Me.UcGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox12.ResumeLayout(False)
        CType(Me.UcGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox4.ResumeLayout(False)
        Me.tabCalc.ResumeLayout(False)
        CType(Me.UcGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox2.ResumeLayout(False)
        Me.UcGroupBox2.PerformLayout()
        CType(Me.grdDoshitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstCaissonPile1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcPanelAutoFit2.ResumeLayout(False)
        Me.UcPanelAutoFit1.ResumeLayout(False)
        Me.tabShowGrid.ResumeLayout(False)
        CType(Me.UcGroupBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox16.ResumeLayout(False)
        CType(Me.grdSekoLineItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        CType(Me.UcGridEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstPluginSetting1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMessage.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        CType(Me.UcGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox1.ResumeLayout(False)
        Me.UcGroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
