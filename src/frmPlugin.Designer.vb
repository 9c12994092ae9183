Partial Class frmPlugin
  Inherits DaikaHyoCalcPlugin.FormEx

  'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim grdDoshitsuT3_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
    Dim grdDoshitsuT2_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
    Dim grdSekoLineItem_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
    Dim UcGridEx1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlugin))
    grdDoshitsuT3_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
    grdDoshitsuT2_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
    grdSekoLineItem_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
    UcGridEx1_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout
    Me.OfficeFormAdorner1 = New Janus.Windows.Ribbon.OfficeFormAdorner(Me.components)
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.tabStep = New DaikaHyoCalcPlugin.ucTab
    Me.tabJinkenhi = New Janus.Windows.UI.Tab.UITabPage
    Me.UcGroupBox10 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.cmbTokushuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
    Me.UcGroupBox9 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.cmbFutsuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
    Me.UcGroupBox11 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.cmbSewayaku = New DaikaHyoCalcPlugin.ucComboBox
    Me.Label14 = New System.Windows.Forms.Label
    Me.Label13 = New System.Windows.Forms.Label
    Me.Label12 = New System.Windows.Forms.Label
    Me.tabZairyohi = New Janus.Windows.UI.Tab.UITabPage
    Me.UcGroupBox13 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.cmbPouringMaterial = New DaikaHyoCalcPlugin.ucComboBox
    Me.Label8 = New System.Windows.Forms.Label
    Me.Label9 = New System.Windows.Forms.Label
    Me.Label10 = New System.Windows.Forms.Label
    Me.tabUntentanka = New Janus.Windows.UI.Tab.UITabPage
    Me.UcGroupBox18 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.cmbTrackCrane = New DaikaHyoCalcPlugin.ucComboBox
    Me.UcGroupBox14 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.cmbAirCompressor = New DaikaHyoCalcPlugin.ucComboBox
    Me.UcGroupBox7 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.cmbHighPressurePump = New DaikaHyoCalcPlugin.ucComboBox
    Me.UcGroupBox3 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.cmbDoublePipeMachine = New DaikaHyoCalcPlugin.ucComboBox
    Me.Label11 = New System.Windows.Forms.Label
    Me.Label20 = New System.Windows.Forms.Label
    Me.Label21 = New System.Windows.Forms.Label
    Me.tabCalc = New Janus.Windows.UI.Tab.UITabPage
    Me.UcGroupBox17 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.Label25 = New System.Windows.Forms.Label
    Me.numH = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label23 = New System.Windows.Forms.Label
    Me.Label59 = New System.Windows.Forms.Label
    Me.numN = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label60 = New System.Windows.Forms.Label
    Me.UcGroupBox15 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.Label18 = New System.Windows.Forms.Label
    Me.numK = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label17 = New System.Windows.Forms.Label
    Me.Label56 = New System.Windows.Forms.Label
    Me.numQN = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label54 = New System.Windows.Forms.Label
    Me.Label53 = New System.Windows.Forms.Label
    Me.numq = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label52 = New System.Windows.Forms.Label
    Me.Panel3 = New System.Windows.Forms.Panel
    Me.Panel4 = New System.Windows.Forms.Panel
    Me.UcGroupBox6 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.Label4 = New System.Windows.Forms.Label
    Me.numGamma3 = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.UcPanelAutoFit3 = New DaikaHyoCalcPlugin.ucPanelAutoFit
    Me.btnDownT3 = New DaikaHyoCalcPlugin.ucButton
    Me.lblMessage = New Janus.Windows.Ribbon.LabelCommand
    Me.btnUpT3 = New DaikaHyoCalcPlugin.ucButton
    Me.UcPanelAutoFit4 = New DaikaHyoCalcPlugin.ucPanelAutoFit
    Me.btnDeleteT3 = New DaikaHyoCalcPlugin.ucButton
    Me.btnAddT3 = New DaikaHyoCalcPlugin.ucButton
    Me.Label3 = New System.Windows.Forms.Label
    Me.numT3 = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.grdDoshitsuT3 = New DaikaHyoCalcPlugin.ucGridEx
    Me.DstDoshitsuT3 = New HighPressureInjection_DoublePipe.dstDoshitsu
    Me.UcGroupBox12 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.Label16 = New System.Windows.Forms.Label
    Me.Label19 = New System.Windows.Forms.Label
    Me.numL2 = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label15 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.numGamma4 = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label5 = New System.Windows.Forms.Label
    Me.numT4 = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label6 = New System.Windows.Forms.Label
    Me.UcGroupBox8 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.UcPanelAutoFit2 = New DaikaHyoCalcPlugin.ucPanelAutoFit
    Me.btnDownT2 = New DaikaHyoCalcPlugin.ucButton
    Me.btnUpT2 = New DaikaHyoCalcPlugin.ucButton
    Me.UcPanelAutoFit1 = New DaikaHyoCalcPlugin.ucPanelAutoFit
    Me.btnDeleteT2 = New DaikaHyoCalcPlugin.ucButton
    Me.btnAddT2 = New DaikaHyoCalcPlugin.ucButton
    Me.Label1 = New System.Windows.Forms.Label
    Me.numT2 = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.grdDoshitsuT2 = New DaikaHyoCalcPlugin.ucGridEx
    Me.DstDoshitsuT2 = New HighPressureInjection_DoublePipe.dstDoshitsu
    Me.UcGroupBox5 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.Label26 = New System.Windows.Forms.Label
    Me.numT1 = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label28 = New System.Windows.Forms.Label
    Me.UcGroupBox4 = New DaikaHyoCalcPlugin.ucGroupBox
    Me.Label22 = New System.Windows.Forms.Label
    Me.numTN = New DaikaHyoCalcPlugin.ucNumericEditBox
    Me.Label24 = New System.Windows.Forms.Label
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
    CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    CType(Me.tabStep, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabStep.SuspendLayout()
    Me.tabJinkenhi.SuspendLayout()
    CType(Me.UcGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox10.SuspendLayout()
    CType(Me.UcGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox9.SuspendLayout()
    CType(Me.UcGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox11.SuspendLayout()
    Me.tabZairyohi.SuspendLayout()
    CType(Me.UcGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox13.SuspendLayout()
    Me.tabUntentanka.SuspendLayout()
    CType(Me.UcGroupBox18, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox18.SuspendLayout()
    CType(Me.UcGroupBox14, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox14.SuspendLayout()
    CType(Me.UcGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox7.SuspendLayout()
    CType(Me.UcGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox3.SuspendLayout()
    Me.tabCalc.SuspendLayout()
    CType(Me.UcGroupBox17, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox17.SuspendLayout()
    CType(Me.UcGroupBox15, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox15.SuspendLayout()
    Me.Panel3.SuspendLayout()
    Me.Panel4.SuspendLayout()
    CType(Me.UcGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox6.SuspendLayout()
    Me.UcPanelAutoFit3.SuspendLayout()
    Me.UcPanelAutoFit4.SuspendLayout()
    CType(Me.grdDoshitsuT3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DstDoshitsuT3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UcGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox12.SuspendLayout()
    CType(Me.UcGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox8.SuspendLayout()
    Me.UcPanelAutoFit2.SuspendLayout()
    Me.UcPanelAutoFit1.SuspendLayout()
    CType(Me.grdDoshitsuT2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DstDoshitsuT2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.UcGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox5.SuspendLayout()
    CType(Me.UcGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UcGroupBox4.SuspendLayout()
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
    Me.Panel1.Size = New System.Drawing.Size(742, 668)
    Me.Panel1.TabIndex = 0
    '
    'tabStep
    '
    Me.tabStep.Dock = System.Windows.Forms.DockStyle.Fill
    Me.tabStep.Location = New System.Drawing.Point(200, 56)
    Me.tabStep.Name = "tabStep"
    Me.tabStep.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
    Me.tabStep.Size = New System.Drawing.Size(542, 589)
    Me.tabStep.TabIndex = 0
    Me.tabStep.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabJinkenhi, Me.tabZairyohi, Me.tabUntentanka, Me.tabCalc, Me.tabShowGrid, Me.UiTabPage2})
    Me.tabStep.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VS2005
    '
    'tabJinkenhi
    '
    Me.tabJinkenhi.Controls.Add(Me.UcGroupBox10)
    Me.tabJinkenhi.Controls.Add(Me.UcGroupBox9)
    Me.tabJinkenhi.Controls.Add(Me.UcGroupBox11)
    Me.tabJinkenhi.Controls.Add(Me.Label14)
    Me.tabJinkenhi.Controls.Add(Me.Label13)
    Me.tabJinkenhi.Controls.Add(Me.Label12)
    Me.tabJinkenhi.Location = New System.Drawing.Point(1, 20)
    Me.tabJinkenhi.Name = "tabJinkenhi"
    Me.tabJinkenhi.Size = New System.Drawing.Size(540, 568)
    Me.tabJinkenhi.Text = "人件費突合せ"
    '
    'UcGroupBox10
    '
    Me.UcGroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox10.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox10.Controls.Add(Me.cmbTokushuSagyoin)
    Me.UcGroupBox10.FadeIn = False
    Me.UcGroupBox10.Location = New System.Drawing.Point(5, 139)
    Me.UcGroupBox10.MinimumHeight = 100
    Me.UcGroupBox10.MinimumWidth = 200
    Me.UcGroupBox10.Name = "UcGroupBox10"
    Me.UcGroupBox10.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox10.Size = New System.Drawing.Size(530, 55)
    Me.UcGroupBox10.SizeStep = 2
    Me.UcGroupBox10.TabIndex = 11
    Me.UcGroupBox10.Text = "特殊作業員"
    Me.UcGroupBox10.TimeStep = 100
    Me.UcGroupBox10.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cmbTokushuSagyoin
    '
    Me.cmbTokushuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbTokushuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cmbTokushuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Focus
    Me.cmbTokushuSagyoin.Initialize = False
    Me.cmbTokushuSagyoin.Location = New System.Drawing.Point(8, 18)
    Me.cmbTokushuSagyoin.Message = Nothing
    Me.cmbTokushuSagyoin.MessageLabelCommand = Nothing
    Me.cmbTokushuSagyoin.MessageObject = Nothing
    Me.cmbTokushuSagyoin.MessageToolStripStatusLabel = Nothing
    Me.cmbTokushuSagyoin.Name = "cmbTokushuSagyoin"
    Me.cmbTokushuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.cmbTokushuSagyoin.Size = New System.Drawing.Size(512, 19)
    Me.cmbTokushuSagyoin.TabIndex = 0
    Me.cmbTokushuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'UcGroupBox9
    '
    Me.UcGroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox9.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox9.Controls.Add(Me.cmbFutsuSagyoin)
    Me.UcGroupBox9.FadeIn = False
    Me.UcGroupBox9.Location = New System.Drawing.Point(5, 200)
    Me.UcGroupBox9.MinimumHeight = 100
    Me.UcGroupBox9.MinimumWidth = 200
    Me.UcGroupBox9.Name = "UcGroupBox9"
    Me.UcGroupBox9.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox9.Size = New System.Drawing.Size(530, 55)
    Me.UcGroupBox9.SizeStep = 2
    Me.UcGroupBox9.TabIndex = 10
    Me.UcGroupBox9.Text = "普通作業員"
    Me.UcGroupBox9.TimeStep = 100
    Me.UcGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cmbFutsuSagyoin
    '
    Me.cmbFutsuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbFutsuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cmbFutsuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Focus
    Me.cmbFutsuSagyoin.Initialize = False
    Me.cmbFutsuSagyoin.Location = New System.Drawing.Point(8, 18)
    Me.cmbFutsuSagyoin.Message = Nothing
    Me.cmbFutsuSagyoin.MessageLabelCommand = Nothing
    Me.cmbFutsuSagyoin.MessageObject = Nothing
    Me.cmbFutsuSagyoin.MessageToolStripStatusLabel = Nothing
    Me.cmbFutsuSagyoin.Name = "cmbFutsuSagyoin"
    Me.cmbFutsuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.cmbFutsuSagyoin.Size = New System.Drawing.Size(512, 19)
    Me.cmbFutsuSagyoin.TabIndex = 0
    Me.cmbFutsuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'UcGroupBox11
    '
    Me.UcGroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox11.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox11.Controls.Add(Me.cmbSewayaku)
    Me.UcGroupBox11.FadeIn = False
    Me.UcGroupBox11.Location = New System.Drawing.Point(5, 78)
    Me.UcGroupBox11.MinimumHeight = 100
    Me.UcGroupBox11.MinimumWidth = 200
    Me.UcGroupBox11.Name = "UcGroupBox11"
    Me.UcGroupBox11.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox11.Size = New System.Drawing.Size(530, 55)
    Me.UcGroupBox11.SizeStep = 2
    Me.UcGroupBox11.TabIndex = 8
    Me.UcGroupBox11.Text = "世話役"
    Me.UcGroupBox11.TimeStep = 100
    Me.UcGroupBox11.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cmbSewayaku
    '
    Me.cmbSewayaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbSewayaku.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cmbSewayaku.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Focus
    Me.cmbSewayaku.Initialize = False
    Me.cmbSewayaku.Location = New System.Drawing.Point(8, 18)
    Me.cmbSewayaku.Message = Nothing
    Me.cmbSewayaku.MessageLabelCommand = Nothing
    Me.cmbSewayaku.MessageObject = Nothing
    Me.cmbSewayaku.MessageToolStripStatusLabel = Nothing
    Me.cmbSewayaku.Name = "cmbSewayaku"
    Me.cmbSewayaku.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.cmbSewayaku.Size = New System.Drawing.Size(512, 19)
    Me.cmbSewayaku.TabIndex = 0
    Me.cmbSewayaku.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.BackColor = System.Drawing.Color.Transparent
    Me.Label14.Location = New System.Drawing.Point(11, 56)
    Me.Label14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(406, 12)
    Me.Label14.TabIndex = 7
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
    Me.Label13.TabIndex = 6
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
    Me.Label12.TabIndex = 5
    Me.Label12.Text = "数量計算の前に項目の突合せを行います。"
    '
    'tabZairyohi
    '
    Me.tabZairyohi.Controls.Add(Me.UcGroupBox13)
    Me.tabZairyohi.Controls.Add(Me.Label8)
    Me.tabZairyohi.Controls.Add(Me.Label9)
    Me.tabZairyohi.Controls.Add(Me.Label10)
    Me.tabZairyohi.Location = New System.Drawing.Point(1, 20)
    Me.tabZairyohi.Name = "tabZairyohi"
    Me.tabZairyohi.Size = New System.Drawing.Size(540, 568)
    Me.tabZairyohi.Text = "材料費突合せ"
    '
    'UcGroupBox13
    '
    Me.UcGroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox13.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox13.Controls.Add(Me.cmbPouringMaterial)
    Me.UcGroupBox13.FadeIn = False
    Me.UcGroupBox13.Location = New System.Drawing.Point(5, 78)
    Me.UcGroupBox13.MinimumHeight = 100
    Me.UcGroupBox13.MinimumWidth = 200
    Me.UcGroupBox13.Name = "UcGroupBox13"
    Me.UcGroupBox13.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox13.Size = New System.Drawing.Size(530, 55)
    Me.UcGroupBox13.SizeStep = 2
    Me.UcGroupBox13.TabIndex = 4
    Me.UcGroupBox13.Text = "注入材料"
    Me.UcGroupBox13.TimeStep = 100
    Me.UcGroupBox13.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cmbPouringMaterial
    '
    Me.cmbPouringMaterial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbPouringMaterial.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cmbPouringMaterial.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Focus
    Me.cmbPouringMaterial.Initialize = False
    Me.cmbPouringMaterial.Location = New System.Drawing.Point(8, 18)
    Me.cmbPouringMaterial.Message = Nothing
    Me.cmbPouringMaterial.MessageLabelCommand = Nothing
    Me.cmbPouringMaterial.MessageObject = Nothing
    Me.cmbPouringMaterial.MessageToolStripStatusLabel = Nothing
    Me.cmbPouringMaterial.Name = "cmbPouringMaterial"
    Me.cmbPouringMaterial.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.cmbPouringMaterial.Size = New System.Drawing.Size(512, 19)
    Me.cmbPouringMaterial.TabIndex = 0
    Me.cmbPouringMaterial.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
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
    Me.tabUntentanka.Controls.Add(Me.UcGroupBox18)
    Me.tabUntentanka.Controls.Add(Me.UcGroupBox14)
    Me.tabUntentanka.Controls.Add(Me.UcGroupBox7)
    Me.tabUntentanka.Controls.Add(Me.UcGroupBox3)
    Me.tabUntentanka.Controls.Add(Me.Label11)
    Me.tabUntentanka.Controls.Add(Me.Label20)
    Me.tabUntentanka.Controls.Add(Me.Label21)
    Me.tabUntentanka.Location = New System.Drawing.Point(1, 20)
    Me.tabUntentanka.Name = "tabUntentanka"
    Me.tabUntentanka.Size = New System.Drawing.Size(540, 568)
    Me.tabUntentanka.Text = "運転単価突合せ"
    '
    'UcGroupBox18
    '
    Me.UcGroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox18.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox18.Controls.Add(Me.cmbTrackCrane)
    Me.UcGroupBox18.FadeIn = False
    Me.UcGroupBox18.Location = New System.Drawing.Point(5, 261)
    Me.UcGroupBox18.MinimumHeight = 100
    Me.UcGroupBox18.MinimumWidth = 200
    Me.UcGroupBox18.Name = "UcGroupBox18"
    Me.UcGroupBox18.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox18.Size = New System.Drawing.Size(530, 55)
    Me.UcGroupBox18.SizeStep = 2
    Me.UcGroupBox18.TabIndex = 7
    Me.UcGroupBox18.Text = "トラッククレーン賃料"
    Me.UcGroupBox18.TimeStep = 100
    Me.UcGroupBox18.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cmbTrackCrane
    '
    Me.cmbTrackCrane.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbTrackCrane.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cmbTrackCrane.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Focus
    Me.cmbTrackCrane.Initialize = False
    Me.cmbTrackCrane.Location = New System.Drawing.Point(8, 18)
    Me.cmbTrackCrane.Message = Nothing
    Me.cmbTrackCrane.MessageLabelCommand = Nothing
    Me.cmbTrackCrane.MessageObject = Nothing
    Me.cmbTrackCrane.MessageToolStripStatusLabel = Nothing
    Me.cmbTrackCrane.Name = "cmbTrackCrane"
    Me.cmbTrackCrane.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.cmbTrackCrane.Size = New System.Drawing.Size(512, 19)
    Me.cmbTrackCrane.TabIndex = 1
    Me.cmbTrackCrane.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'UcGroupBox14
    '
    Me.UcGroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox14.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox14.Controls.Add(Me.cmbAirCompressor)
    Me.UcGroupBox14.FadeIn = False
    Me.UcGroupBox14.Location = New System.Drawing.Point(5, 200)
    Me.UcGroupBox14.MinimumHeight = 100
    Me.UcGroupBox14.MinimumWidth = 200
    Me.UcGroupBox14.Name = "UcGroupBox14"
    Me.UcGroupBox14.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox14.Size = New System.Drawing.Size(530, 55)
    Me.UcGroupBox14.SizeStep = 2
    Me.UcGroupBox14.TabIndex = 6
    Me.UcGroupBox14.Text = "空気圧縮機"
    Me.UcGroupBox14.TimeStep = 100
    Me.UcGroupBox14.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cmbAirCompressor
    '
    Me.cmbAirCompressor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbAirCompressor.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cmbAirCompressor.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Focus
    Me.cmbAirCompressor.Initialize = False
    Me.cmbAirCompressor.Location = New System.Drawing.Point(8, 18)
    Me.cmbAirCompressor.Message = Nothing
    Me.cmbAirCompressor.MessageLabelCommand = Nothing
    Me.cmbAirCompressor.MessageObject = Nothing
    Me.cmbAirCompressor.MessageToolStripStatusLabel = Nothing
    Me.cmbAirCompressor.Name = "cmbAirCompressor"
    Me.cmbAirCompressor.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.cmbAirCompressor.Size = New System.Drawing.Size(512, 19)
    Me.cmbAirCompressor.TabIndex = 0
    Me.cmbAirCompressor.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'UcGroupBox7
    '
    Me.UcGroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox7.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox7.Controls.Add(Me.cmbHighPressurePump)
    Me.UcGroupBox7.FadeIn = False
    Me.UcGroupBox7.Location = New System.Drawing.Point(5, 139)
    Me.UcGroupBox7.MinimumHeight = 100
    Me.UcGroupBox7.MinimumWidth = 200
    Me.UcGroupBox7.Name = "UcGroupBox7"
    Me.UcGroupBox7.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox7.Size = New System.Drawing.Size(530, 55)
    Me.UcGroupBox7.SizeStep = 2
    Me.UcGroupBox7.TabIndex = 5
    Me.UcGroupBox7.Text = "超高圧ポンプ"
    Me.UcGroupBox7.TimeStep = 100
    Me.UcGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cmbHighPressurePump
    '
    Me.cmbHighPressurePump.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbHighPressurePump.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cmbHighPressurePump.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Focus
    Me.cmbHighPressurePump.Initialize = False
    Me.cmbHighPressurePump.Location = New System.Drawing.Point(8, 18)
    Me.cmbHighPressurePump.Message = Nothing
    Me.cmbHighPressurePump.MessageLabelCommand = Nothing
    Me.cmbHighPressurePump.MessageObject = Nothing
    Me.cmbHighPressurePump.MessageToolStripStatusLabel = Nothing
    Me.cmbHighPressurePump.Name = "cmbHighPressurePump"
    Me.cmbHighPressurePump.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.cmbHighPressurePump.Size = New System.Drawing.Size(512, 19)
    Me.cmbHighPressurePump.TabIndex = 0
    Me.cmbHighPressurePump.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'UcGroupBox3
    '
    Me.UcGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox3.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox3.Controls.Add(Me.cmbDoublePipeMachine)
    Me.UcGroupBox3.FadeIn = False
    Me.UcGroupBox3.Location = New System.Drawing.Point(5, 78)
    Me.UcGroupBox3.MinimumHeight = 100
    Me.UcGroupBox3.MinimumWidth = 200
    Me.UcGroupBox3.Name = "UcGroupBox3"
    Me.UcGroupBox3.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox3.Size = New System.Drawing.Size(530, 55)
    Me.UcGroupBox3.SizeStep = 2
    Me.UcGroupBox3.TabIndex = 4
    Me.UcGroupBox3.Text = "二重管専用マシン"
    Me.UcGroupBox3.TimeStep = 100
    Me.UcGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'cmbDoublePipeMachine
    '
    Me.cmbDoublePipeMachine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbDoublePipeMachine.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    Me.cmbDoublePipeMachine.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Focus
    Me.cmbDoublePipeMachine.Initialize = False
    Me.cmbDoublePipeMachine.Location = New System.Drawing.Point(8, 18)
    Me.cmbDoublePipeMachine.Message = Nothing
    Me.cmbDoublePipeMachine.MessageLabelCommand = Nothing
    Me.cmbDoublePipeMachine.MessageObject = Nothing
    Me.cmbDoublePipeMachine.MessageToolStripStatusLabel = Nothing
    Me.cmbDoublePipeMachine.Name = "cmbDoublePipeMachine"
    Me.cmbDoublePipeMachine.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.cmbDoublePipeMachine.Size = New System.Drawing.Size(512, 19)
    Me.cmbDoublePipeMachine.TabIndex = 0
    Me.cmbDoublePipeMachine.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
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
    Me.tabCalc.Controls.Add(Me.UcGroupBox17)
    Me.tabCalc.Controls.Add(Me.UcGroupBox15)
    Me.tabCalc.Controls.Add(Me.Panel3)
    Me.tabCalc.Location = New System.Drawing.Point(1, 20)
    Me.tabCalc.Name = "tabCalc"
    Me.tabCalc.Size = New System.Drawing.Size(540, 568)
    Me.tabCalc.Text = "数量計算"
    '
    'UcGroupBox17
    '
    Me.UcGroupBox17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox17.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox17.Controls.Add(Me.Label25)
    Me.UcGroupBox17.Controls.Add(Me.numH)
    Me.UcGroupBox17.Controls.Add(Me.Label23)
    Me.UcGroupBox17.Controls.Add(Me.Label59)
    Me.UcGroupBox17.Controls.Add(Me.numN)
    Me.UcGroupBox17.Controls.Add(Me.Label60)
    Me.UcGroupBox17.FadeIn = False
    Me.UcGroupBox17.Location = New System.Drawing.Point(5, 493)
    Me.UcGroupBox17.MinimumHeight = 100
    Me.UcGroupBox17.MinimumWidth = 200
    Me.UcGroupBox17.Name = "UcGroupBox17"
    Me.UcGroupBox17.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox17.Size = New System.Drawing.Size(530, 72)
    Me.UcGroupBox17.SizeStep = 2
    Me.UcGroupBox17.TabIndex = 3
    Me.UcGroupBox17.Text = "1日当たり施工本数"
    Me.UcGroupBox17.TimeStep = 100
    Me.UcGroupBox17.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'Label25
    '
    Me.Label25.AutoSize = True
    Me.Label25.Location = New System.Drawing.Point(321, 46)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(48, 12)
    Me.Label25.TabIndex = 7
    Me.Label25.Text = "(h) / TN"
    '
    'numH
    '
    Me.numH.BackColor = System.Drawing.SystemColors.Info
    Me.numH.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numH.FormatString = "#0.0"
    Me.numH.Location = New System.Drawing.Point(215, 42)
    Me.numH.Message = Nothing
    Me.numH.MessageLabelCommand = Nothing
    Me.numH.MessageObject = Nothing
    Me.numH.MessageToolStripStatusLabel = Nothing
    Me.numH.Name = "numH"
    Me.numH.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numH.ReadOnly = True
    Me.numH.Size = New System.Drawing.Size(100, 19)
    Me.numH.SkipByLength = False
    Me.numH.TabIndex = 6
    Me.numH.TabStop = False
    Me.numH.Text = "6.7"
    Me.numH.Value = 6.7!
    Me.numH.ValueType = Janus.Windows.GridEX.NumericEditValueType.TwoDigit_Float
    Me.numH.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label23
    '
    Me.Label23.AutoSize = True
    Me.Label23.Location = New System.Drawing.Point(39, 46)
    Me.Label23.Name = "Label23"
    Me.Label23.Size = New System.Drawing.Size(170, 12)
    Me.Label23.TabIndex = 5
    Me.Label23.Text = "= 60 × 1日当たり実作業時間(H)"
    '
    'Label59
    '
    Me.Label59.AutoSize = True
    Me.Label59.Location = New System.Drawing.Point(234, 21)
    Me.Label59.Name = "Label59"
    Me.Label59.Size = New System.Drawing.Size(43, 12)
    Me.Label59.TabIndex = 2
    Me.Label59.Text = "(本/日)"
    '
    'numN
    '
    Me.numN.BackColor = System.Drawing.SystemColors.Info
    Me.numN.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numN.FormatString = "#0.00"
    Me.numN.Location = New System.Drawing.Point(128, 17)
    Me.numN.Message = Nothing
    Me.numN.MessageLabelCommand = Nothing
    Me.numN.MessageObject = Nothing
    Me.numN.MessageToolStripStatusLabel = Nothing
    Me.numN.Name = "numN"
    Me.numN.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numN.ReadOnly = True
    Me.numN.Size = New System.Drawing.Size(100, 19)
    Me.numN.SkipByLength = False
    Me.numN.TabIndex = 1
    Me.numN.TabStop = False
    Me.numN.Value = 0.0!
    Me.numN.ValueType = Janus.Windows.GridEX.NumericEditValueType.TwoDigit_Float
    Me.numN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label60
    '
    Me.Label60.AutoSize = True
    Me.Label60.Location = New System.Drawing.Point(6, 21)
    Me.Label60.Name = "Label60"
    Me.Label60.Size = New System.Drawing.Size(116, 12)
    Me.Label60.TabIndex = 0
    Me.Label60.Text = "1日当たり施工本数(N)"
    '
    'UcGroupBox15
    '
    Me.UcGroupBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox15.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox15.Controls.Add(Me.Label18)
    Me.UcGroupBox15.Controls.Add(Me.numK)
    Me.UcGroupBox15.Controls.Add(Me.Label17)
    Me.UcGroupBox15.Controls.Add(Me.Label56)
    Me.UcGroupBox15.Controls.Add(Me.numQN)
    Me.UcGroupBox15.Controls.Add(Me.Label54)
    Me.UcGroupBox15.Controls.Add(Me.Label53)
    Me.UcGroupBox15.Controls.Add(Me.numq)
    Me.UcGroupBox15.Controls.Add(Me.Label52)
    Me.UcGroupBox15.FadeIn = False
    Me.UcGroupBox15.Location = New System.Drawing.Point(5, 391)
    Me.UcGroupBox15.MinimumHeight = 100
    Me.UcGroupBox15.MinimumWidth = 200
    Me.UcGroupBox15.Name = "UcGroupBox15"
    Me.UcGroupBox15.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox15.Size = New System.Drawing.Size(530, 96)
    Me.UcGroupBox15.SizeStep = 2
    Me.UcGroupBox15.TabIndex = 2
    Me.UcGroupBox15.Text = "注入材料使用量"
    Me.UcGroupBox15.TimeStep = 100
    Me.UcGroupBox15.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'Label18
    '
    Me.Label18.AutoSize = True
    Me.Label18.Location = New System.Drawing.Point(253, 71)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(12, 12)
    Me.Label18.TabIndex = 12
    Me.Label18.Text = ")}"
    '
    'numK
    '
    Me.numK.BackColor = System.Drawing.SystemColors.Info
    Me.numK.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numK.Location = New System.Drawing.Point(147, 67)
    Me.numK.Message = Nothing
    Me.numK.MessageLabelCommand = Nothing
    Me.numK.MessageObject = Nothing
    Me.numK.MessageToolStripStatusLabel = Nothing
    Me.numK.Name = "numK"
    Me.numK.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numK.ReadOnly = True
    Me.numK.Size = New System.Drawing.Size(100, 19)
    Me.numK.SkipByLength = False
    Me.numK.TabIndex = 11
    Me.numK.TabStop = False
    Me.numK.Text = "0.06"
    Me.numK.Value = New Decimal(New Integer() {6, 0, 0, 131072})
    Me.numK.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label17
    '
    Me.Label17.AutoSize = True
    Me.Label17.Location = New System.Drawing.Point(350, 46)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(52, 12)
    Me.Label17.TabIndex = 10
    Me.Label17.Text = "(m3/min)"
    '
    'Label56
    '
    Me.Label56.AutoSize = True
    Me.Label56.Location = New System.Drawing.Point(233, 21)
    Me.Label56.Name = "Label56"
    Me.Label56.Size = New System.Drawing.Size(22, 12)
    Me.Label56.TabIndex = 2
    Me.Label56.Text = "(m)"
    '
    'numQN
    '
    Me.numQN.BackColor = System.Drawing.SystemColors.Info
    Me.numQN.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numQN.Location = New System.Drawing.Point(123, 17)
    Me.numQN.Message = Nothing
    Me.numQN.MessageLabelCommand = Nothing
    Me.numQN.MessageObject = Nothing
    Me.numQN.MessageToolStripStatusLabel = Nothing
    Me.numQN.Name = "numQN"
    Me.numQN.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numQN.ReadOnly = True
    Me.numQN.Size = New System.Drawing.Size(100, 19)
    Me.numQN.SkipByLength = False
    Me.numQN.TabIndex = 1
    Me.numQN.TabStop = False
    Me.numQN.Value = New Decimal(New Integer() {0, 0, 0, 131072})
    Me.numQN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label54
    '
    Me.Label54.AutoSize = True
    Me.Label54.Location = New System.Drawing.Point(51, 71)
    Me.Label54.Name = "Label54"
    Me.Label54.Size = New System.Drawing.Size(90, 12)
    Me.Label54.TabIndex = 7
    Me.Label54.Text = "× (1 + ロス率(K)"
    '
    'Label53
    '
    Me.Label53.AutoSize = True
    Me.Label53.Location = New System.Drawing.Point(38, 46)
    Me.Label53.Name = "Label53"
    Me.Label53.Size = New System.Drawing.Size(200, 12)
    Me.Label53.TabIndex = 5
    Me.Label53.Text = "=Σ{(L1 × γ2) × 注入材の吐出量(q)"
    '
    'numq
    '
    Me.numq.BackColor = System.Drawing.SystemColors.Info
    Me.numq.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numq.Location = New System.Drawing.Point(244, 42)
    Me.numq.Message = Nothing
    Me.numq.MessageLabelCommand = Nothing
    Me.numq.MessageObject = Nothing
    Me.numq.MessageToolStripStatusLabel = Nothing
    Me.numq.Name = "numq"
    Me.numq.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numq.ReadOnly = True
    Me.numq.Size = New System.Drawing.Size(100, 19)
    Me.numq.SkipByLength = False
    Me.numq.TabIndex = 3
    Me.numq.TabStop = False
    Me.numq.Text = "0.06"
    Me.numq.Value = New Decimal(New Integer() {6, 0, 0, 131072})
    Me.numq.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label52
    '
    Me.Label52.AutoSize = True
    Me.Label52.Location = New System.Drawing.Point(6, 21)
    Me.Label52.Name = "Label52"
    Me.Label52.Size = New System.Drawing.Size(112, 12)
    Me.Label52.TabIndex = 0
    Me.Label52.Text = "1本当たり注入量(QN)"
    '
    'Panel3
    '
    Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Panel3.AutoScroll = True
    Me.Panel3.BackColor = System.Drawing.Color.Transparent
    Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel3.Controls.Add(Me.Panel4)
    Me.Panel3.Location = New System.Drawing.Point(5, -1)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Size = New System.Drawing.Size(530, 386)
    Me.Panel3.TabIndex = 1
    Me.Panel3.TabStop = True
    '
    'Panel4
    '
    Me.Panel4.Controls.Add(Me.UcGroupBox6)
    Me.Panel4.Controls.Add(Me.UcGroupBox12)
    Me.Panel4.Controls.Add(Me.UcGroupBox8)
    Me.Panel4.Controls.Add(Me.UcGroupBox5)
    Me.Panel4.Controls.Add(Me.UcGroupBox4)
    Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel4.Location = New System.Drawing.Point(0, 0)
    Me.Panel4.Name = "Panel4"
    Me.Panel4.Size = New System.Drawing.Size(511, 553)
    Me.Panel4.TabIndex = 0
    Me.Panel4.TabStop = True
    '
    'UcGroupBox6
    '
    Me.UcGroupBox6.Controls.Add(Me.Label4)
    Me.UcGroupBox6.Controls.Add(Me.numGamma3)
    Me.UcGroupBox6.Controls.Add(Me.UcPanelAutoFit3)
    Me.UcGroupBox6.Controls.Add(Me.UcPanelAutoFit4)
    Me.UcGroupBox6.Controls.Add(Me.Label3)
    Me.UcGroupBox6.Controls.Add(Me.numT3)
    Me.UcGroupBox6.Controls.Add(Me.grdDoshitsuT3)
    Me.UcGroupBox6.FadeIn = False
    Me.UcGroupBox6.Location = New System.Drawing.Point(3, 269)
    Me.UcGroupBox6.MinimumHeight = 100
    Me.UcGroupBox6.MinimumWidth = 200
    Me.UcGroupBox6.Name = "UcGroupBox6"
    Me.UcGroupBox6.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox6.Size = New System.Drawing.Size(505, 177)
    Me.UcGroupBox6.SizeStep = 2
    Me.UcGroupBox6.TabIndex = 13
    Me.UcGroupBox6.Text = "注入時間"
    Me.UcGroupBox6.TimeStep = 100
    Me.UcGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Location = New System.Drawing.Point(6, 152)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(162, 12)
    Me.Label4.TabIndex = 16
    Me.Label4.Text = "ロッド切断の単位作業時間(γ3)"
    '
    'numGamma3
    '
    Me.numGamma3.BackColor = System.Drawing.SystemColors.Info
    Me.numGamma3.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numGamma3.Location = New System.Drawing.Point(174, 148)
    Me.numGamma3.Message = Nothing
    Me.numGamma3.MessageLabelCommand = Nothing
    Me.numGamma3.MessageObject = Nothing
    Me.numGamma3.MessageToolStripStatusLabel = Nothing
    Me.numGamma3.Name = "numGamma3"
    Me.numGamma3.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numGamma3.ReadOnly = True
    Me.numGamma3.Size = New System.Drawing.Size(100, 19)
    Me.numGamma3.SkipByLength = False
    Me.numGamma3.TabIndex = 15
    Me.numGamma3.TabStop = False
    Me.numGamma3.Text = "2.00"
    Me.numGamma3.Value = New Decimal(New Integer() {200, 0, 0, 131072})
    Me.numGamma3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'UcPanelAutoFit3
    '
    Me.UcPanelAutoFit3.Controls.Add(Me.btnDownT3)
    Me.UcPanelAutoFit3.Controls.Add(Me.btnUpT3)
    Me.UcPanelAutoFit3.Location = New System.Drawing.Point(85, 92)
    Me.UcPanelAutoFit3.Name = "UcPanelAutoFit3"
    Me.UcPanelAutoFit3.Size = New System.Drawing.Size(100, 50)
    Me.UcPanelAutoFit3.TabIndex = 14
    '
    'btnDownT3
    '
    Me.btnDownT3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnDownT3.DualText = Nothing
    Me.btnDownT3.DualTextFont = Nothing
    Me.btnDownT3.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnDownT3.DummyButton = False
    Me.btnDownT3.Icon = CType(resources.GetObject("btnDownT3.Icon"), System.Drawing.Icon)
    Me.btnDownT3.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnDownT3.ImageSize = New System.Drawing.Size(24, 24)
    Me.btnDownT3.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnDownT3.Location = New System.Drawing.Point(50, 0)
    Me.btnDownT3.Message = "1つ下へ移動します。"
    Me.btnDownT3.MessageLabelCommand = Me.lblMessage
    Me.btnDownT3.MessageObject = Nothing
    Me.btnDownT3.MessageToolStripStatusLabel = Nothing
    Me.btnDownT3.Name = "btnDownT3"
    Me.btnDownT3.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnDownT3.Size = New System.Drawing.Size(50, 50)
    Me.btnDownT3.TabIndex = 1
    Me.btnDownT3.TabStop = False
    Me.btnDownT3.Text = "下へ"
    Me.btnDownT3.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'lblMessage
    '
    Me.lblMessage.Key = "lblMessage"
    Me.lblMessage.Name = "LabelCommand1"
    Me.lblMessage.SuperTipSettings.ImageListProvider = Me.lblMessage
    Me.lblMessage.Text = ""
    '
    'btnUpT3
    '
    Me.btnUpT3.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnUpT3.DualText = Nothing
    Me.btnUpT3.DualTextFont = Nothing
    Me.btnUpT3.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnUpT3.DummyButton = False
    Me.btnUpT3.Icon = CType(resources.GetObject("btnUpT3.Icon"), System.Drawing.Icon)
    Me.btnUpT3.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnUpT3.ImageSize = New System.Drawing.Size(24, 24)
    Me.btnUpT3.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnUpT3.Location = New System.Drawing.Point(0, 0)
    Me.btnUpT3.Message = "1つ上へ移動します。"
    Me.btnUpT3.MessageLabelCommand = Me.lblMessage
    Me.btnUpT3.MessageObject = Nothing
    Me.btnUpT3.MessageToolStripStatusLabel = Nothing
    Me.btnUpT3.Name = "btnUpT3"
    Me.btnUpT3.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnUpT3.Size = New System.Drawing.Size(50, 50)
    Me.btnUpT3.TabIndex = 0
    Me.btnUpT3.TabStop = False
    Me.btnUpT3.Text = "上へ"
    Me.btnUpT3.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'UcPanelAutoFit4
    '
    Me.UcPanelAutoFit4.Controls.Add(Me.btnDeleteT3)
    Me.UcPanelAutoFit4.Controls.Add(Me.btnAddT3)
    Me.UcPanelAutoFit4.Location = New System.Drawing.Point(85, 42)
    Me.UcPanelAutoFit4.Name = "UcPanelAutoFit4"
    Me.UcPanelAutoFit4.Size = New System.Drawing.Size(100, 50)
    Me.UcPanelAutoFit4.TabIndex = 13
    '
    'btnDeleteT3
    '
    Me.btnDeleteT3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnDeleteT3.DualText = Nothing
    Me.btnDeleteT3.DualTextFont = Nothing
    Me.btnDeleteT3.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnDeleteT3.DummyButton = False
    Me.btnDeleteT3.Icon = CType(resources.GetObject("btnDeleteT3.Icon"), System.Drawing.Icon)
    Me.btnDeleteT3.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnDeleteT3.ImageSize = New System.Drawing.Size(24, 24)
    Me.btnDeleteT3.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnDeleteT3.Location = New System.Drawing.Point(50, 0)
    Me.btnDeleteT3.Message = "土質を削除します。"
    Me.btnDeleteT3.MessageLabelCommand = Me.lblMessage
    Me.btnDeleteT3.MessageObject = Nothing
    Me.btnDeleteT3.MessageToolStripStatusLabel = Nothing
    Me.btnDeleteT3.Name = "btnDeleteT3"
    Me.btnDeleteT3.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnDeleteT3.Size = New System.Drawing.Size(50, 50)
    Me.btnDeleteT3.TabIndex = 1
    Me.btnDeleteT3.TabStop = False
    Me.btnDeleteT3.Text = "削除"
    Me.btnDeleteT3.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'btnAddT3
    '
    Me.btnAddT3.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnAddT3.DualText = Nothing
    Me.btnAddT3.DualTextFont = Nothing
    Me.btnAddT3.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnAddT3.DummyButton = False
    Me.btnAddT3.Icon = CType(resources.GetObject("btnAddT3.Icon"), System.Drawing.Icon)
    Me.btnAddT3.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnAddT3.ImageSize = New System.Drawing.Size(24, 24)
    Me.btnAddT3.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnAddT3.Location = New System.Drawing.Point(0, 0)
    Me.btnAddT3.Message = "土質を追加します。"
    Me.btnAddT3.MessageLabelCommand = Me.lblMessage
    Me.btnAddT3.MessageObject = Nothing
    Me.btnAddT3.MessageToolStripStatusLabel = Nothing
    Me.btnAddT3.Name = "btnAddT3"
    Me.btnAddT3.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnAddT3.Size = New System.Drawing.Size(50, 50)
    Me.btnAddT3.TabIndex = 0
    Me.btnAddT3.TabStop = False
    Me.btnAddT3.Text = "追加"
    Me.btnAddT3.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(6, 21)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(74, 12)
    Me.Label3.TabIndex = 0
    Me.Label3.Text = "注入時間(T3)"
    '
    'numT3
    '
    Me.numT3.BackColor = System.Drawing.SystemColors.Info
    Me.numT3.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numT3.Location = New System.Drawing.Point(85, 17)
    Me.numT3.Message = Nothing
    Me.numT3.MessageLabelCommand = Nothing
    Me.numT3.MessageObject = Nothing
    Me.numT3.MessageToolStripStatusLabel = Nothing
    Me.numT3.Name = "numT3"
    Me.numT3.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numT3.ReadOnly = True
    Me.numT3.Size = New System.Drawing.Size(100, 19)
    Me.numT3.SkipByLength = False
    Me.numT3.TabIndex = 1
    Me.numT3.TabStop = False
    Me.numT3.Value = New Decimal(New Integer() {0, 0, 0, 131072})
    Me.numT3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'grdDoshitsuT3
    '
    Me.grdDoshitsuT3.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
    Me.grdDoshitsuT3.AlternatingColors = True
    Me.grdDoshitsuT3.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.grdDoshitsuT3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grdDoshitsuT3.ColumnAutoResize = True
    Me.grdDoshitsuT3.CtrlColumn = Nothing
    Me.grdDoshitsuT3.DataFont = Nothing
    Me.grdDoshitsuT3.DataMember = "Doshitsu"
    Me.grdDoshitsuT3.DataSource = Me.DstDoshitsuT3
    grdDoshitsuT3_DesignTimeLayout.LayoutString = resources.GetString("grdDoshitsuT3_DesignTimeLayout.LayoutString")
    Me.grdDoshitsuT3.DesignTimeLayout = grdDoshitsuT3_DesignTimeLayout
    Me.grdDoshitsuT3.EmptyRows = True
    Me.grdDoshitsuT3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.grdDoshitsuT3.GroupByBoxVisible = False
    Me.grdDoshitsuT3.HeaderFont = Nothing
    Me.grdDoshitsuT3.HeaderPrint = True
    Me.grdDoshitsuT3.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
    Me.grdDoshitsuT3.LeftMargin = 0.0!
    Me.grdDoshitsuT3.Location = New System.Drawing.Point(191, 17)
    Me.grdDoshitsuT3.Message = Nothing
    Me.grdDoshitsuT3.MessageLabelCommand = Nothing
    Me.grdDoshitsuT3.MessageObject = Nothing
    Me.grdDoshitsuT3.MessageToolStripStatusLabel = Nothing
    Me.grdDoshitsuT3.Name = "grdDoshitsuT3"
    Me.grdDoshitsuT3.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.grdDoshitsuT3.PrintHeight = 0.0!
    Me.grdDoshitsuT3.PrintWidth = 0.0!
    Me.grdDoshitsuT3.RowHeight = 3.0!
    Me.grdDoshitsuT3.SelectedFormatStyle.BackColor = System.Drawing.Color.SkyBlue
    Me.grdDoshitsuT3.Size = New System.Drawing.Size(308, 125)
    Me.grdDoshitsuT3.SortID = "SortID"
    Me.grdDoshitsuT3.TabIndex = 2
    Me.grdDoshitsuT3.TabStop = False
    Me.grdDoshitsuT3.TagCount = 11
    Me.grdDoshitsuT3.TagLine = False
    Me.grdDoshitsuT3.TopMargin = 0.0!
    Me.grdDoshitsuT3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'DstDoshitsuT3
    '
    Me.DstDoshitsuT3.DataSetName = "dstDoshitsu"
    Me.DstDoshitsuT3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'UcGroupBox12
    '
    Me.UcGroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox12.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox12.Controls.Add(Me.Label16)
    Me.UcGroupBox12.Controls.Add(Me.Label19)
    Me.UcGroupBox12.Controls.Add(Me.numL2)
    Me.UcGroupBox12.Controls.Add(Me.Label15)
    Me.UcGroupBox12.Controls.Add(Me.Label7)
    Me.UcGroupBox12.Controls.Add(Me.numGamma4)
    Me.UcGroupBox12.Controls.Add(Me.Label5)
    Me.UcGroupBox12.Controls.Add(Me.numT4)
    Me.UcGroupBox12.Controls.Add(Me.Label6)
    Me.UcGroupBox12.FadeIn = False
    Me.UcGroupBox12.Location = New System.Drawing.Point(3, 452)
    Me.UcGroupBox12.MinimumHeight = 100
    Me.UcGroupBox12.MinimumWidth = 200
    Me.UcGroupBox12.Name = "UcGroupBox12"
    Me.UcGroupBox12.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox12.Size = New System.Drawing.Size(505, 94)
    Me.UcGroupBox12.SizeStep = 2
    Me.UcGroupBox12.TabIndex = 12
    Me.UcGroupBox12.Text = "土被り部引抜時間"
    Me.UcGroupBox12.TimeStep = 100
    Me.UcGroupBox12.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'Label16
    '
    Me.Label16.AutoSize = True
    Me.Label16.Location = New System.Drawing.Point(248, 71)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(22, 12)
    Me.Label16.TabIndex = 22
    Me.Label16.Text = "(m)"
    '
    'Label19
    '
    Me.Label19.AutoSize = True
    Me.Label19.Location = New System.Drawing.Point(47, 71)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(89, 12)
    Me.Label19.TabIndex = 21
    Me.Label19.Text = "×  土被り長(L2)"
    '
    'numL2
    '
    Me.numL2.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numL2.Location = New System.Drawing.Point(142, 67)
    Me.numL2.Message = Nothing
    Me.numL2.MessageLabelCommand = Nothing
    Me.numL2.MessageObject = Nothing
    Me.numL2.MessageToolStripStatusLabel = Nothing
    Me.numL2.Name = "numL2"
    Me.numL2.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numL2.Size = New System.Drawing.Size(100, 19)
    Me.numL2.SkipByLength = False
    Me.numL2.TabIndex = 20
    Me.numL2.Value = New Decimal(New Integer() {0, 0, 0, 131072})
    Me.numL2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label15
    '
    Me.Label15.AutoSize = True
    Me.Label15.Location = New System.Drawing.Point(337, 46)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(46, 12)
    Me.Label15.TabIndex = 5
    Me.Label15.Text = "(min/m)"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(38, 46)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(187, 12)
    Me.Label7.TabIndex = 4
    Me.Label7.Text = "=土被り部引抜の単位作業時間(γ4)"
    '
    'numGamma4
    '
    Me.numGamma4.BackColor = System.Drawing.SystemColors.Info
    Me.numGamma4.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numGamma4.Location = New System.Drawing.Point(231, 42)
    Me.numGamma4.Message = Nothing
    Me.numGamma4.MessageLabelCommand = Nothing
    Me.numGamma4.MessageObject = Nothing
    Me.numGamma4.MessageToolStripStatusLabel = Nothing
    Me.numGamma4.Name = "numGamma4"
    Me.numGamma4.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numGamma4.ReadOnly = True
    Me.numGamma4.Size = New System.Drawing.Size(100, 19)
    Me.numGamma4.SkipByLength = False
    Me.numGamma4.TabIndex = 3
    Me.numGamma4.TabStop = False
    Me.numGamma4.Text = "2.00"
    Me.numGamma4.Value = New Decimal(New Integer() {200, 0, 0, 131072})
    Me.numGamma4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(236, 21)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(31, 12)
    Me.Label5.TabIndex = 2
    Me.Label5.Text = "(min)"
    '
    'numT4
    '
    Me.numT4.BackColor = System.Drawing.SystemColors.Info
    Me.numT4.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numT4.Location = New System.Drawing.Point(130, 17)
    Me.numT4.Message = Nothing
    Me.numT4.MessageLabelCommand = Nothing
    Me.numT4.MessageObject = Nothing
    Me.numT4.MessageToolStripStatusLabel = Nothing
    Me.numT4.Name = "numT4"
    Me.numT4.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numT4.ReadOnly = True
    Me.numT4.Size = New System.Drawing.Size(100, 19)
    Me.numT4.SkipByLength = False
    Me.numT4.TabIndex = 1
    Me.numT4.TabStop = False
    Me.numT4.Value = New Decimal(New Integer() {0, 0, 0, 131072})
    Me.numT4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(6, 21)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(118, 12)
    Me.Label6.TabIndex = 0
    Me.Label6.Text = "土被り部引抜時間(T4)"
    '
    'UcGroupBox8
    '
    Me.UcGroupBox8.Controls.Add(Me.UcPanelAutoFit2)
    Me.UcGroupBox8.Controls.Add(Me.UcPanelAutoFit1)
    Me.UcGroupBox8.Controls.Add(Me.Label1)
    Me.UcGroupBox8.Controls.Add(Me.numT2)
    Me.UcGroupBox8.Controls.Add(Me.grdDoshitsuT2)
    Me.UcGroupBox8.FadeIn = False
    Me.UcGroupBox8.Location = New System.Drawing.Point(3, 111)
    Me.UcGroupBox8.MinimumHeight = 100
    Me.UcGroupBox8.MinimumWidth = 200
    Me.UcGroupBox8.Name = "UcGroupBox8"
    Me.UcGroupBox8.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox8.Size = New System.Drawing.Size(505, 152)
    Me.UcGroupBox8.SizeStep = 2
    Me.UcGroupBox8.TabIndex = 10
    Me.UcGroupBox8.Text = "削孔時間"
    Me.UcGroupBox8.TimeStep = 100
    Me.UcGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'UcPanelAutoFit2
    '
    Me.UcPanelAutoFit2.Controls.Add(Me.btnDownT2)
    Me.UcPanelAutoFit2.Controls.Add(Me.btnUpT2)
    Me.UcPanelAutoFit2.Location = New System.Drawing.Point(85, 92)
    Me.UcPanelAutoFit2.Name = "UcPanelAutoFit2"
    Me.UcPanelAutoFit2.Size = New System.Drawing.Size(100, 50)
    Me.UcPanelAutoFit2.TabIndex = 14
    '
    'btnDownT2
    '
    Me.btnDownT2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnDownT2.DualText = Nothing
    Me.btnDownT2.DualTextFont = Nothing
    Me.btnDownT2.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnDownT2.DummyButton = False
    Me.btnDownT2.Icon = CType(resources.GetObject("btnDownT2.Icon"), System.Drawing.Icon)
    Me.btnDownT2.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnDownT2.ImageSize = New System.Drawing.Size(24, 24)
    Me.btnDownT2.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnDownT2.Location = New System.Drawing.Point(50, 0)
    Me.btnDownT2.Message = "1つ下へ移動します。"
    Me.btnDownT2.MessageLabelCommand = Me.lblMessage
    Me.btnDownT2.MessageObject = Nothing
    Me.btnDownT2.MessageToolStripStatusLabel = Nothing
    Me.btnDownT2.Name = "btnDownT2"
    Me.btnDownT2.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnDownT2.Size = New System.Drawing.Size(50, 50)
    Me.btnDownT2.TabIndex = 1
    Me.btnDownT2.TabStop = False
    Me.btnDownT2.Text = "下へ"
    Me.btnDownT2.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'btnUpT2
    '
    Me.btnUpT2.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnUpT2.DualText = Nothing
    Me.btnUpT2.DualTextFont = Nothing
    Me.btnUpT2.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnUpT2.DummyButton = False
    Me.btnUpT2.Icon = CType(resources.GetObject("btnUpT2.Icon"), System.Drawing.Icon)
    Me.btnUpT2.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnUpT2.ImageSize = New System.Drawing.Size(24, 24)
    Me.btnUpT2.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnUpT2.Location = New System.Drawing.Point(0, 0)
    Me.btnUpT2.Message = "1つ上へ移動します。"
    Me.btnUpT2.MessageLabelCommand = Me.lblMessage
    Me.btnUpT2.MessageObject = Nothing
    Me.btnUpT2.MessageToolStripStatusLabel = Nothing
    Me.btnUpT2.Name = "btnUpT2"
    Me.btnUpT2.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnUpT2.Size = New System.Drawing.Size(50, 50)
    Me.btnUpT2.TabIndex = 0
    Me.btnUpT2.TabStop = False
    Me.btnUpT2.Text = "上へ"
    Me.btnUpT2.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'UcPanelAutoFit1
    '
    Me.UcPanelAutoFit1.Controls.Add(Me.btnDeleteT2)
    Me.UcPanelAutoFit1.Controls.Add(Me.btnAddT2)
    Me.UcPanelAutoFit1.Location = New System.Drawing.Point(85, 42)
    Me.UcPanelAutoFit1.Name = "UcPanelAutoFit1"
    Me.UcPanelAutoFit1.Size = New System.Drawing.Size(100, 50)
    Me.UcPanelAutoFit1.TabIndex = 13
    '
    'btnDeleteT2
    '
    Me.btnDeleteT2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnDeleteT2.DualText = Nothing
    Me.btnDeleteT2.DualTextFont = Nothing
    Me.btnDeleteT2.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnDeleteT2.DummyButton = False
    Me.btnDeleteT2.Icon = CType(resources.GetObject("btnDeleteT2.Icon"), System.Drawing.Icon)
    Me.btnDeleteT2.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnDeleteT2.ImageSize = New System.Drawing.Size(24, 24)
    Me.btnDeleteT2.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnDeleteT2.Location = New System.Drawing.Point(50, 0)
    Me.btnDeleteT2.Message = "土質を削除します。"
    Me.btnDeleteT2.MessageLabelCommand = Me.lblMessage
    Me.btnDeleteT2.MessageObject = Nothing
    Me.btnDeleteT2.MessageToolStripStatusLabel = Nothing
    Me.btnDeleteT2.Name = "btnDeleteT2"
    Me.btnDeleteT2.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnDeleteT2.Size = New System.Drawing.Size(50, 50)
    Me.btnDeleteT2.TabIndex = 1
    Me.btnDeleteT2.TabStop = False
    Me.btnDeleteT2.Text = "削除"
    Me.btnDeleteT2.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'btnAddT2
    '
    Me.btnAddT2.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnAddT2.DualText = Nothing
    Me.btnAddT2.DualTextFont = Nothing
    Me.btnAddT2.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnAddT2.DummyButton = False
    Me.btnAddT2.Icon = CType(resources.GetObject("btnAddT2.Icon"), System.Drawing.Icon)
    Me.btnAddT2.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnAddT2.ImageSize = New System.Drawing.Size(24, 24)
    Me.btnAddT2.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnAddT2.Location = New System.Drawing.Point(0, 0)
    Me.btnAddT2.Message = "土質を追加します。"
    Me.btnAddT2.MessageLabelCommand = Me.lblMessage
    Me.btnAddT2.MessageObject = Nothing
    Me.btnAddT2.MessageToolStripStatusLabel = Nothing
    Me.btnAddT2.Name = "btnAddT2"
    Me.btnAddT2.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnAddT2.Size = New System.Drawing.Size(50, 50)
    Me.btnAddT2.TabIndex = 0
    Me.btnAddT2.TabStop = False
    Me.btnAddT2.Text = "追加"
    Me.btnAddT2.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(6, 21)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(74, 12)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "削孔時間(T2)"
    '
    'numT2
    '
    Me.numT2.BackColor = System.Drawing.SystemColors.Info
    Me.numT2.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numT2.Location = New System.Drawing.Point(85, 17)
    Me.numT2.Message = Nothing
    Me.numT2.MessageLabelCommand = Nothing
    Me.numT2.MessageObject = Nothing
    Me.numT2.MessageToolStripStatusLabel = Nothing
    Me.numT2.Name = "numT2"
    Me.numT2.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numT2.ReadOnly = True
    Me.numT2.Size = New System.Drawing.Size(100, 19)
    Me.numT2.SkipByLength = False
    Me.numT2.TabIndex = 1
    Me.numT2.TabStop = False
    Me.numT2.Value = New Decimal(New Integer() {0, 0, 0, 131072})
    Me.numT2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'grdDoshitsuT2
    '
    Me.grdDoshitsuT2.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
    Me.grdDoshitsuT2.AlternatingColors = True
    Me.grdDoshitsuT2.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.grdDoshitsuT2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grdDoshitsuT2.ColumnAutoResize = True
    Me.grdDoshitsuT2.CtrlColumn = Nothing
    Me.grdDoshitsuT2.DataFont = Nothing
    Me.grdDoshitsuT2.DataMember = "Doshitsu"
    Me.grdDoshitsuT2.DataSource = Me.DstDoshitsuT2
    grdDoshitsuT2_DesignTimeLayout.LayoutString = resources.GetString("grdDoshitsuT2_DesignTimeLayout.LayoutString")
    Me.grdDoshitsuT2.DesignTimeLayout = grdDoshitsuT2_DesignTimeLayout
    Me.grdDoshitsuT2.EmptyRows = True
    Me.grdDoshitsuT2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.grdDoshitsuT2.GroupByBoxVisible = False
    Me.grdDoshitsuT2.HeaderFont = Nothing
    Me.grdDoshitsuT2.HeaderPrint = True
    Me.grdDoshitsuT2.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
    Me.grdDoshitsuT2.LeftMargin = 0.0!
    Me.grdDoshitsuT2.Location = New System.Drawing.Point(191, 17)
    Me.grdDoshitsuT2.Message = Nothing
    Me.grdDoshitsuT2.MessageLabelCommand = Nothing
    Me.grdDoshitsuT2.MessageObject = Nothing
    Me.grdDoshitsuT2.MessageToolStripStatusLabel = Nothing
    Me.grdDoshitsuT2.Name = "grdDoshitsuT2"
    Me.grdDoshitsuT2.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.grdDoshitsuT2.PrintHeight = 0.0!
    Me.grdDoshitsuT2.PrintWidth = 0.0!
    Me.grdDoshitsuT2.RowHeight = 3.0!
    Me.grdDoshitsuT2.SelectedFormatStyle.BackColor = System.Drawing.Color.SkyBlue
    Me.grdDoshitsuT2.Size = New System.Drawing.Size(308, 125)
    Me.grdDoshitsuT2.SortID = "SortID"
    Me.grdDoshitsuT2.TabIndex = 2
    Me.grdDoshitsuT2.TabStop = False
    Me.grdDoshitsuT2.TagCount = 11
    Me.grdDoshitsuT2.TagLine = False
    Me.grdDoshitsuT2.TopMargin = 0.0!
    Me.grdDoshitsuT2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'DstDoshitsuT2
    '
    Me.DstDoshitsuT2.DataSetName = "dstDoshitsu"
    Me.DstDoshitsuT2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'UcGroupBox5
    '
    Me.UcGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox5.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox5.Controls.Add(Me.Label26)
    Me.UcGroupBox5.Controls.Add(Me.numT1)
    Me.UcGroupBox5.Controls.Add(Me.Label28)
    Me.UcGroupBox5.FadeIn = False
    Me.UcGroupBox5.Location = New System.Drawing.Point(3, 57)
    Me.UcGroupBox5.MinimumHeight = 100
    Me.UcGroupBox5.MinimumWidth = 200
    Me.UcGroupBox5.Name = "UcGroupBox5"
    Me.UcGroupBox5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox5.Size = New System.Drawing.Size(505, 48)
    Me.UcGroupBox5.SizeStep = 2
    Me.UcGroupBox5.TabIndex = 1
    Me.UcGroupBox5.Text = "機械準備時間"
    Me.UcGroupBox5.TimeStep = 100
    Me.UcGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'Label26
    '
    Me.Label26.AutoSize = True
    Me.Label26.Location = New System.Drawing.Point(216, 21)
    Me.Label26.Name = "Label26"
    Me.Label26.Size = New System.Drawing.Size(31, 12)
    Me.Label26.TabIndex = 2
    Me.Label26.Text = "(min)"
    '
    'numT1
    '
    Me.numT1.BackColor = System.Drawing.SystemColors.Info
    Me.numT1.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numT1.Location = New System.Drawing.Point(110, 17)
    Me.numT1.Message = Nothing
    Me.numT1.MessageLabelCommand = Nothing
    Me.numT1.MessageObject = Nothing
    Me.numT1.MessageToolStripStatusLabel = Nothing
    Me.numT1.Name = "numT1"
    Me.numT1.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numT1.ReadOnly = True
    Me.numT1.Size = New System.Drawing.Size(100, 19)
    Me.numT1.SkipByLength = False
    Me.numT1.TabIndex = 1
    Me.numT1.TabStop = False
    Me.numT1.Text = "25.00"
    Me.numT1.Value = New Decimal(New Integer() {2500, 0, 0, 131072})
    Me.numT1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label28
    '
    Me.Label28.AutoSize = True
    Me.Label28.Location = New System.Drawing.Point(6, 21)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(98, 12)
    Me.Label28.TabIndex = 0
    Me.Label28.Text = "機械準備時間(T1)"
    '
    'UcGroupBox4
    '
    Me.UcGroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.UcGroupBox4.BackColor = System.Drawing.Color.Transparent
    Me.UcGroupBox4.Controls.Add(Me.Label22)
    Me.UcGroupBox4.Controls.Add(Me.numTN)
    Me.UcGroupBox4.Controls.Add(Me.Label24)
    Me.UcGroupBox4.FadeIn = False
    Me.UcGroupBox4.Location = New System.Drawing.Point(3, 3)
    Me.UcGroupBox4.MinimumHeight = 100
    Me.UcGroupBox4.MinimumWidth = 200
    Me.UcGroupBox4.Name = "UcGroupBox4"
    Me.UcGroupBox4.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox4.Size = New System.Drawing.Size(505, 48)
    Me.UcGroupBox4.SizeStep = 2
    Me.UcGroupBox4.TabIndex = 0
    Me.UcGroupBox4.Text = "1本当たり施工時間"
    Me.UcGroupBox4.TimeStep = 100
    Me.UcGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'Label22
    '
    Me.Label22.AutoSize = True
    Me.Label22.Location = New System.Drawing.Point(240, 21)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(139, 12)
    Me.Label22.TabIndex = 2
    Me.Label22.Text = "(min) = T1 + T2 + T3 + T4"
    '
    'numTN
    '
    Me.numTN.BackColor = System.Drawing.SystemColors.Info
    Me.numTN.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Focus
    Me.numTN.Location = New System.Drawing.Point(134, 17)
    Me.numTN.Message = Nothing
    Me.numTN.MessageLabelCommand = Nothing
    Me.numTN.MessageObject = Nothing
    Me.numTN.MessageToolStripStatusLabel = Nothing
    Me.numTN.Name = "numTN"
    Me.numTN.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.numTN.ReadOnly = True
    Me.numTN.Size = New System.Drawing.Size(100, 19)
    Me.numTN.SkipByLength = False
    Me.numTN.TabIndex = 1
    Me.numTN.TabStop = False
    Me.numTN.Value = New Decimal(New Integer() {0, 0, 0, 131072})
    Me.numTN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    '
    'Label24
    '
    Me.Label24.AutoSize = True
    Me.Label24.Location = New System.Drawing.Point(6, 21)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(123, 12)
    Me.Label24.TabIndex = 0
    Me.Label24.Text = "1本当たり施工時間(TN)"
    '
    'tabShowGrid
    '
    Me.tabShowGrid.Controls.Add(Me.UcGroupBox16)
    Me.tabShowGrid.Location = New System.Drawing.Point(1, 20)
    Me.tabShowGrid.Name = "tabShowGrid"
    Me.tabShowGrid.Size = New System.Drawing.Size(540, 568)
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
    Me.UcGroupBox16.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox16.Size = New System.Drawing.Size(530, 562)
    Me.UcGroupBox16.SizeStep = 2
    Me.UcGroupBox16.TabIndex = 9
    Me.UcGroupBox16.Text = "計算結果"
    Me.UcGroupBox16.TimeStep = 100
    Me.UcGroupBox16.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
    '
    'grdSekoLineItem
    '
    Me.grdSekoLineItem.AlternatingColors = True
    Me.grdSekoLineItem.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.grdSekoLineItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grdSekoLineItem.ColumnAutoResize = True
    Me.grdSekoLineItem.ColumnSetHeaders = Janus.Windows.GridEX.InheritableBoolean.True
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
    Me.grdSekoLineItem.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.DarkGray
    Me.grdSekoLineItem.PrintHeight = 0.0!
    Me.grdSekoLineItem.PrintWidth = 0.0!
    Me.grdSekoLineItem.RowHeight = 3.0!
    Me.grdSekoLineItem.Size = New System.Drawing.Size(518, 538)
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
    Me.UiTabPage2.Size = New System.Drawing.Size(540, 568)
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
    Me.UcGridEx1.RowHeight = 3.0!
    Me.UcGridEx1.Size = New System.Drawing.Size(540, 568)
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
    Me.tabMessage.Size = New System.Drawing.Size(200, 589)
    Me.tabMessage.TabIndex = 3
    Me.tabMessage.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
    Me.tabMessage.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VS2005
    '
    'UiTabPage1
    '
    Me.UiTabPage1.Controls.Add(Me.UcGroupBox1)
    Me.UiTabPage1.Location = New System.Drawing.Point(1, 20)
    Me.UiTabPage1.Name = "UiTabPage1"
    Me.UiTabPage1.Size = New System.Drawing.Size(198, 568)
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
    Me.UcGroupBox1.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcGroupBox1.Size = New System.Drawing.Size(192, 562)
    Me.UcGroupBox1.SizeStep = 2
    Me.UcGroupBox1.TabIndex = 0
    Me.UcGroupBox1.Text = "ステップ"
    Me.UcGroupBox1.TimeStep = 100
    Me.UcGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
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
    Me.Panel2.Size = New System.Drawing.Size(742, 56)
    Me.Panel2.TabIndex = 5
    '
    'UcButton5
    '
    Me.UcButton5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.UcButton5.DualText = Nothing
    Me.UcButton5.DualTextFont = Nothing
    Me.UcButton5.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.UcButton5.DummyButton = True
    Me.UcButton5.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.UcButton5.ImageSize = New System.Drawing.Size(32, 32)
    Me.UcButton5.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.UcButton5.Location = New System.Drawing.Point(246, 0)
    Me.UcButton5.Message = Nothing
    Me.UcButton5.MessageLabelCommand = Nothing
    Me.UcButton5.MessageObject = Nothing
    Me.UcButton5.MessageToolStripStatusLabel = Nothing
    Me.UcButton5.Name = "UcButton5"
    Me.UcButton5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.UcButton5.Size = New System.Drawing.Size(414, 56)
    Me.UcButton5.TabIndex = 4
    Me.UcButton5.TabStop = False
    Me.UcButton5.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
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
    Me.btnCancel.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
    Me.btnCancel.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnCancel.Location = New System.Drawing.Point(660, 0)
    Me.btnCancel.Message = "編集内容をキャンセルします。"
    Me.btnCancel.MessageLabelCommand = Nothing
    Me.btnCancel.MessageObject = Nothing
    Me.btnCancel.MessageToolStripStatusLabel = Nothing
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnCancel.Size = New System.Drawing.Size(82, 56)
    Me.btnCancel.TabIndex = 3
    Me.btnCancel.Text = "キャンセル"
    Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'btnNext
    '
    Me.btnNext.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnNext.DualText = Nothing
    Me.btnNext.DualTextFont = Nothing
    Me.btnNext.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnNext.DummyButton = False
    Me.btnNext.Icon = CType(resources.GetObject("btnNext.Icon"), System.Drawing.Icon)
    Me.btnNext.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
    Me.btnNext.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnNext.Location = New System.Drawing.Point(164, 0)
    Me.btnNext.Message = "次のステップへ進みます。"
    Me.btnNext.MessageLabelCommand = Nothing
    Me.btnNext.MessageObject = Nothing
    Me.btnNext.MessageToolStripStatusLabel = Nothing
    Me.btnNext.Name = "btnNext"
    Me.btnNext.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnNext.Size = New System.Drawing.Size(82, 56)
    Me.btnNext.TabIndex = 2
    Me.btnNext.Text = "次へ"
    Me.btnNext.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'btnBack
    '
    Me.btnBack.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnBack.DualText = Nothing
    Me.btnBack.DualTextFont = Nothing
    Me.btnBack.DualTextLocation = New System.Drawing.Point(0, 0)
    Me.btnBack.DummyButton = False
    Me.btnBack.Icon = CType(resources.GetObject("btnBack.Icon"), System.Drawing.Icon)
    Me.btnBack.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnBack.ImageSize = New System.Drawing.Size(32, 32)
    Me.btnBack.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnBack.Location = New System.Drawing.Point(82, 0)
    Me.btnBack.Message = "前のステップへ戻ります。"
    Me.btnBack.MessageLabelCommand = Nothing
    Me.btnBack.MessageObject = Nothing
    Me.btnBack.MessageToolStripStatusLabel = Nothing
    Me.btnBack.Name = "btnBack"
    Me.btnBack.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnBack.Size = New System.Drawing.Size(82, 56)
    Me.btnBack.TabIndex = 1
    Me.btnBack.Text = "戻る"
    Me.btnBack.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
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
    Me.btnOK.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
    Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
    Me.btnOK.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
    Me.btnOK.Location = New System.Drawing.Point(0, 0)
    Me.btnOK.Message = "編集内容を登録します。"
    Me.btnOK.MessageLabelCommand = Nothing
    Me.btnOK.MessageObject = Nothing
    Me.btnOK.MessageToolStripStatusLabel = Nothing
    Me.btnOK.Name = "btnOK"
    Me.btnOK.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.DarkGray
    Me.btnOK.Size = New System.Drawing.Size(82, 56)
    Me.btnOK.TabIndex = 0
    Me.btnOK.Text = "登録"
    Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
    '
    'RibbonStatusBar1
    '
    Me.RibbonStatusBar1.ImageSize = New System.Drawing.Size(16, 16)
    Me.RibbonStatusBar1.LeftPanelCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.lblMessage})
    Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 645)
    Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
    Me.RibbonStatusBar1.Office2007ColorScheme = Janus.Windows.Ribbon.Office2007ColorScheme.DarkGray
    Me.RibbonStatusBar1.Office2007CustomColor = System.Drawing.Color.Empty
    Me.RibbonStatusBar1.ShowToolTips = False
    Me.RibbonStatusBar1.Size = New System.Drawing.Size(742, 23)
    Me.RibbonStatusBar1.SuperTipComponent.AutoPopDelay = 2000
    Me.RibbonStatusBar1.SuperTipComponent.ImageList = Nothing
    Me.RibbonStatusBar1.TabIndex = 2
    Me.RibbonStatusBar1.Text = "RibbonStatusBar1"
    Me.RibbonStatusBar1.UseCompatibleTextRendering = False
    '
    'frmPlugin
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(742, 668)
    Me.Controls.Add(Me.Panel1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.KeyPreview = True
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(742, 698)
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
    CType(Me.UcGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox10.ResumeLayout(False)
    CType(Me.UcGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox9.ResumeLayout(False)
    CType(Me.UcGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox11.ResumeLayout(False)
    Me.tabZairyohi.ResumeLayout(False)
    Me.tabZairyohi.PerformLayout()
    CType(Me.UcGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox13.ResumeLayout(False)
    Me.tabUntentanka.ResumeLayout(False)
    Me.tabUntentanka.PerformLayout()
    CType(Me.UcGroupBox18, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox18.ResumeLayout(False)
    CType(Me.UcGroupBox14, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox14.ResumeLayout(False)
    CType(Me.UcGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox7.ResumeLayout(False)
    CType(Me.UcGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox3.ResumeLayout(False)
    Me.tabCalc.ResumeLayout(False)
    CType(Me.UcGroupBox17, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox17.ResumeLayout(False)
    Me.UcGroupBox17.PerformLayout()
    CType(Me.UcGroupBox15, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox15.ResumeLayout(False)
    Me.UcGroupBox15.PerformLayout()
    Me.Panel3.ResumeLayout(False)
    Me.Panel4.ResumeLayout(False)
    CType(Me.UcGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox6.ResumeLayout(False)
    Me.UcGroupBox6.PerformLayout()
    Me.UcPanelAutoFit3.ResumeLayout(False)
    Me.UcPanelAutoFit4.ResumeLayout(False)
    CType(Me.grdDoshitsuT3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DstDoshitsuT3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UcGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox12.ResumeLayout(False)
    Me.UcGroupBox12.PerformLayout()
    CType(Me.UcGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox8.ResumeLayout(False)
    Me.UcGroupBox8.PerformLayout()
    Me.UcPanelAutoFit2.ResumeLayout(False)
    Me.UcPanelAutoFit1.ResumeLayout(False)
    CType(Me.grdDoshitsuT2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DstDoshitsuT2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.UcGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox5.ResumeLayout(False)
    Me.UcGroupBox5.PerformLayout()
    CType(Me.UcGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.UcGroupBox4.ResumeLayout(False)
    Me.UcGroupBox4.PerformLayout()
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
