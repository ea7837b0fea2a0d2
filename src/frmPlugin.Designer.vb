Partial Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim grdSekoLineItem_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlugin))
        Dim UcGridEx1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.OfficeFormAdorner1 = New Janus.Windows.Ribbon.OfficeFormAdorner(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tabStep = New DaikaHyoCalcPlugin.ucTab
        Me.tabJinkenhi = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox6 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbFutsuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.UcGroupBox4 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbSewayaku = New DaikaHyoCalcPlugin.ucComboBox
        Me.tabZairyohi = New Janus.Windows.UI.Tab.UITabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.tabUntentanka = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox19 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbBulldozer = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox18 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbBackhoe = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.tabCalc = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox13 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.numTBt7 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.numTBt6 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.numTBt5 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.numTBt4 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.numTBt3 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.numTBt2 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.numTBt1 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.numTB = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.numTDt7 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.numTDt6 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.numTDt5 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.numTDt4 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.numTDt3 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.numTDt2 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.numTDt1 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.numTD = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.UcGroupBox2 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.numD_TB = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.numD_TD = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.numF = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cmbE = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.numCc = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.numCb = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.numCa = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.numC = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.numB = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.numA = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.numTR2 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.numTR1 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbConstructionMethod = New DaikaHyoCalcPlugin.ucComboBox
        Me.cmbD = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label29 = New System.Windows.Forms.Label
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
        CType(Me.UcGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox6.SuspendLayout()
        CType(Me.UcGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox4.SuspendLayout()
        Me.tabZairyohi.SuspendLayout()
        Me.tabUntentanka.SuspendLayout()
        CType(Me.UcGroupBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox19.SuspendLayout()
        CType(Me.UcGroupBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox18.SuspendLayout()
        Me.tabCalc.SuspendLayout()
        CType(Me.UcGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox13.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.UcGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox2.SuspendLayout()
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
        Me.OfficeFormAdorner1.Office2007ColorScheme = CType(1, Janus.Windows.Ribbon.Office2007ColorScheme)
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
        Me.Panel1.Size = New System.Drawing.Size(734, 602)
        Me.Panel1.TabIndex = 0
        '
        'tabStep
        '
        Me.tabStep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabStep.Location = New System.Drawing.Point(200, 56)
        Me.tabStep.Name = "tabStep"
        Me.tabStep.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Default
        Me.tabStep.Size = New System.Drawing.Size(534, 523)
        Me.tabStep.TabIndex = 4
        Me.tabStep.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabJinkenhi, Me.tabZairyohi, Me.tabUntentanka, Me.tabCalc, Me.tabShowGrid, Me.UiTabPage2})
        Me.tabStep.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabJinkenhi
        '
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox6)
        Me.tabJinkenhi.Controls.Add(Me.Label14)
        Me.tabJinkenhi.Controls.Add(Me.Label13)
        Me.tabJinkenhi.Controls.Add(Me.Label12)
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox4)
        Me.tabJinkenhi.Location = New System.Drawing.Point(1, 20)
        Me.tabJinkenhi.Name = "tabJinkenhi"
        Me.tabJinkenhi.Size = New System.Drawing.Size(532, 502)
        Me.tabJinkenhi.Text = "人件費突合せ"
        '
        'UcGroupBox6
        '
        Me.UcGroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox6.Controls.Add(Me.cmbFutsuSagyoin)
        Me.UcGroupBox6.FadeIn = False
        Me.UcGroupBox6.Location = New System.Drawing.Point(5, 135)
        Me.UcGroupBox6.MinimumHeight = 100
        Me.UcGroupBox6.MinimumWidth = 200
        Me.UcGroupBox6.Name = "UcGroupBox6"
        Me.UcGroupBox6.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox6.Size = New System.Drawing.Size(514, 55)
        Me.UcGroupBox6.SizeStep = 2
        Me.UcGroupBox6.TabIndex = 4
        Me.UcGroupBox6.Text = "普通作業員"
        Me.UcGroupBox6.TimeStep = 100
        Me.UcGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbFutsuSagyoin
        '
        Me.cmbFutsuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFutsuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbFutsuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.All
        Me.cmbFutsuSagyoin.Initialize = False
        Me.cmbFutsuSagyoin.Location = New System.Drawing.Point(8, 18)
        Me.cmbFutsuSagyoin.Message = Nothing
        Me.cmbFutsuSagyoin.MessageLabelCommand = Nothing
        Me.cmbFutsuSagyoin.MessageObject = Nothing
        Me.cmbFutsuSagyoin.MessageToolStripStatusLabel = Nothing
        Me.cmbFutsuSagyoin.Name = "cmbFutsuSagyoin"
        Me.cmbFutsuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbFutsuSagyoin.Size = New System.Drawing.Size(496, 19)
        Me.cmbFutsuSagyoin.TabIndex = 0
        Me.cmbFutsuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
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
        'UcGroupBox4
        '
        Me.UcGroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox4.Controls.Add(Me.cmbSewayaku)
        Me.UcGroupBox4.FadeIn = False
        Me.UcGroupBox4.Location = New System.Drawing.Point(5, 78)
        Me.UcGroupBox4.MinimumHeight = 100
        Me.UcGroupBox4.MinimumWidth = 200
        Me.UcGroupBox4.Name = "UcGroupBox4"
        Me.UcGroupBox4.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox4.Size = New System.Drawing.Size(514, 55)
        Me.UcGroupBox4.SizeStep = 2
        Me.UcGroupBox4.TabIndex = 3
        Me.UcGroupBox4.Text = "世話役"
        Me.UcGroupBox4.TimeStep = 100
        Me.UcGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbSewayaku
        '
        Me.cmbSewayaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSewayaku.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbSewayaku.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.All
        Me.cmbSewayaku.Initialize = False
        Me.cmbSewayaku.Location = New System.Drawing.Point(8, 18)
        Me.cmbSewayaku.Message = Nothing
        Me.cmbSewayaku.MessageLabelCommand = Nothing
        Me.cmbSewayaku.MessageObject = Nothing
        Me.cmbSewayaku.MessageToolStripStatusLabel = Nothing
        Me.cmbSewayaku.Name = "cmbSewayaku"
        Me.cmbSewayaku.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbSewayaku.Size = New System.Drawing.Size(496, 19)
        Me.cmbSewayaku.TabIndex = 0
        Me.cmbSewayaku.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'tabZairyohi
        '
        Me.tabZairyohi.Controls.Add(Me.Label8)
        Me.tabZairyohi.Controls.Add(Me.Label9)
        Me.tabZairyohi.Controls.Add(Me.Label10)
        Me.tabZairyohi.Location = New System.Drawing.Point(1, 20)
        Me.tabZairyohi.Name = "tabZairyohi"
        Me.tabZairyohi.Size = New System.Drawing.Size(540, 506)
        Me.tabZairyohi.Text = "材料費突合せ"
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
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox19)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox18)
        Me.tabUntentanka.Controls.Add(Me.Label11)
        Me.tabUntentanka.Controls.Add(Me.Label20)
        Me.tabUntentanka.Controls.Add(Me.Label21)
        Me.tabUntentanka.Location = New System.Drawing.Point(1, 20)
        Me.tabUntentanka.Name = "tabUntentanka"
        Me.tabUntentanka.Size = New System.Drawing.Size(540, 506)
        Me.tabUntentanka.Text = "運転単価突合せ"
        '
        'UcGroupBox19
        '
        Me.UcGroupBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox19.Controls.Add(Me.cmbBulldozer)
        Me.UcGroupBox19.FadeIn = False
        Me.UcGroupBox19.Location = New System.Drawing.Point(5, 139)
        Me.UcGroupBox19.MinimumHeight = 100
        Me.UcGroupBox19.MinimumWidth = 200
        Me.UcGroupBox19.Name = "UcGroupBox19"
        Me.UcGroupBox19.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox19.Size = New System.Drawing.Size(530, 48)
        Me.UcGroupBox19.SizeStep = 2
        Me.UcGroupBox19.TabIndex = 4
        Me.UcGroupBox19.Text = "ブルドーザ運転"
        Me.UcGroupBox19.TimeStep = 100
        Me.UcGroupBox19.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbBulldozer
        '
        Me.cmbBulldozer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBulldozer.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbBulldozer.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.All
        Me.cmbBulldozer.Initialize = False
        Me.cmbBulldozer.Location = New System.Drawing.Point(8, 18)
        Me.cmbBulldozer.Message = Nothing
        Me.cmbBulldozer.MessageLabelCommand = Nothing
        Me.cmbBulldozer.MessageObject = Nothing
        Me.cmbBulldozer.MessageToolStripStatusLabel = Nothing
        Me.cmbBulldozer.Name = "cmbBulldozer"
        Me.cmbBulldozer.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbBulldozer.Size = New System.Drawing.Size(512, 19)
        Me.cmbBulldozer.TabIndex = 0
        Me.cmbBulldozer.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UcGroupBox18
        '
        Me.UcGroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox18.Controls.Add(Me.cmbBackhoe)
        Me.UcGroupBox18.FadeIn = False
        Me.UcGroupBox18.Location = New System.Drawing.Point(5, 78)
        Me.UcGroupBox18.MinimumHeight = 100
        Me.UcGroupBox18.MinimumWidth = 200
        Me.UcGroupBox18.Name = "UcGroupBox18"
        Me.UcGroupBox18.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox18.Size = New System.Drawing.Size(530, 48)
        Me.UcGroupBox18.SizeStep = 2
        Me.UcGroupBox18.TabIndex = 3
        Me.UcGroupBox18.Text = "バックホウ運転"
        Me.UcGroupBox18.TimeStep = 100
        Me.UcGroupBox18.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbBackhoe
        '
        Me.cmbBackhoe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBackhoe.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbBackhoe.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.All
        Me.cmbBackhoe.Initialize = False
        Me.cmbBackhoe.Location = New System.Drawing.Point(8, 18)
        Me.cmbBackhoe.Message = Nothing
        Me.cmbBackhoe.MessageLabelCommand = Nothing
        Me.cmbBackhoe.MessageObject = Nothing
        Me.cmbBackhoe.MessageToolStripStatusLabel = Nothing
        Me.cmbBackhoe.Name = "cmbBackhoe"
        Me.cmbBackhoe.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbBackhoe.Size = New System.Drawing.Size(512, 19)
        Me.cmbBackhoe.TabIndex = 0
        Me.cmbBackhoe.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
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
        Me.tabCalc.Controls.Add(Me.UcGroupBox13)
        Me.tabCalc.Controls.Add(Me.UcGroupBox2)
        Me.tabCalc.Location = New System.Drawing.Point(1, 20)
        Me.tabCalc.Name = "tabCalc"
        Me.tabCalc.Size = New System.Drawing.Size(540, 507)
        Me.tabCalc.Text = "数量計算"
        '
        'UcGroupBox13
        '
        Me.UcGroupBox13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox13.Controls.Add(Me.Panel3)
        Me.UcGroupBox13.FadeIn = False
        Me.UcGroupBox13.Location = New System.Drawing.Point(5, 291)
        Me.UcGroupBox13.MinimumHeight = 100
        Me.UcGroupBox13.MinimumWidth = 200
        Me.UcGroupBox13.Name = "UcGroupBox13"
        Me.UcGroupBox13.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox13.Size = New System.Drawing.Size(522, 208)
        Me.UcGroupBox13.SizeStep = 2
        Me.UcGroupBox13.TabIndex = 1
        Me.UcGroupBox13.Text = "ブルドーザおよびバックホウの運転時間"
        Me.UcGroupBox13.TimeStep = 100
        Me.UcGroupBox13.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 15)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(516, 190)
        Me.Panel3.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.numTBt7)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label46)
        Me.Panel4.Controls.Add(Me.numTBt6)
        Me.Panel4.Controls.Add(Me.Label47)
        Me.Panel4.Controls.Add(Me.Label48)
        Me.Panel4.Controls.Add(Me.numTBt5)
        Me.Panel4.Controls.Add(Me.Label49)
        Me.Panel4.Controls.Add(Me.Label50)
        Me.Panel4.Controls.Add(Me.numTBt4)
        Me.Panel4.Controls.Add(Me.Label51)
        Me.Panel4.Controls.Add(Me.Label52)
        Me.Panel4.Controls.Add(Me.numTBt3)
        Me.Panel4.Controls.Add(Me.Label53)
        Me.Panel4.Controls.Add(Me.Label54)
        Me.Panel4.Controls.Add(Me.numTBt2)
        Me.Panel4.Controls.Add(Me.Label55)
        Me.Panel4.Controls.Add(Me.Label56)
        Me.Panel4.Controls.Add(Me.numTBt1)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.numTB)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.numTDt7)
        Me.Panel4.Controls.Add(Me.Label44)
        Me.Panel4.Controls.Add(Me.Label43)
        Me.Panel4.Controls.Add(Me.numTDt6)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.numTDt5)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.numTDt4)
        Me.Panel4.Controls.Add(Me.Label38)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.numTDt3)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Controls.Add(Me.Label35)
        Me.Panel4.Controls.Add(Me.numTDt2)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.numTDt1)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.numTD)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(499, 595)
        Me.Panel4.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(73, 570)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 12)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "=-3.4A+4.6"
        '
        'numTBt7
        '
        Me.numTBt7.BackColor = System.Drawing.SystemColors.Info
        Me.numTBt7.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTBt7.Location = New System.Drawing.Point(25, 566)
        Me.numTBt7.Message = Nothing
        Me.numTBt7.MessageLabelCommand = Nothing
        Me.numTBt7.MessageObject = Nothing
        Me.numTBt7.MessageToolStripStatusLabel = Nothing
        Me.numTBt7.Name = "numTBt7"
        Me.numTBt7.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTBt7.ReadOnly = True
        Me.numTBt7.Size = New System.Drawing.Size(42, 19)
        Me.numTBt7.SkipByLength = False
        Me.numTBt7.TabIndex = 46
        Me.numTBt7.TabStop = False
        Me.numTBt7.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTBt7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 551)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 12)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "t7:基盤整地を行う時間(h/ha)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(73, 533)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(59, 12)
        Me.Label46.TabIndex = 44
        Me.Label46.Text = "=-2.3A+2.2"
        '
        'numTBt6
        '
        Me.numTBt6.BackColor = System.Drawing.SystemColors.Info
        Me.numTBt6.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTBt6.Location = New System.Drawing.Point(25, 529)
        Me.numTBt6.Message = Nothing
        Me.numTBt6.MessageLabelCommand = Nothing
        Me.numTBt6.MessageObject = Nothing
        Me.numTBt6.MessageToolStripStatusLabel = Nothing
        Me.numTBt6.Name = "numTBt6"
        Me.numTBt6.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTBt6.ReadOnly = True
        Me.numTBt6.Size = New System.Drawing.Size(42, 19)
        Me.numTBt6.SkipByLength = False
        Me.numTBt6.TabIndex = 43
        Me.numTBt6.TabStop = False
        Me.numTBt6.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTBt6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(13, 514)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(149, 12)
        Me.Label47.TabIndex = 42
        Me.Label47.Text = "t6:畦畔築立を行う時間(h/ha)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(73, 496)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(99, 12)
        Me.Label48.TabIndex = 41
        Me.Label48.Text = "=270.0A×B+D+4.6"
        '
        'numTBt5
        '
        Me.numTBt5.BackColor = System.Drawing.SystemColors.Info
        Me.numTBt5.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTBt5.Location = New System.Drawing.Point(25, 492)
        Me.numTBt5.Message = Nothing
        Me.numTBt5.MessageLabelCommand = Nothing
        Me.numTBt5.MessageObject = Nothing
        Me.numTBt5.MessageToolStripStatusLabel = Nothing
        Me.numTBt5.Name = "numTBt5"
        Me.numTBt5.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTBt5.ReadOnly = True
        Me.numTBt5.Size = New System.Drawing.Size(42, 19)
        Me.numTBt5.SkipByLength = False
        Me.numTBt5.TabIndex = 40
        Me.numTBt5.TabStop = False
        Me.numTBt5.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTBt5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(13, 477)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(149, 12)
        Me.Label49.TabIndex = 39
        Me.Label49.Text = "t5:基盤切盛を行う時間(h/ha)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(73, 459)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(59, 12)
        Me.Label50.TabIndex = 38
        Me.Label50.Text = "=-2.4A+1.5"
        '
        'numTBt4
        '
        Me.numTBt4.BackColor = System.Drawing.SystemColors.Info
        Me.numTBt4.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTBt4.Location = New System.Drawing.Point(25, 455)
        Me.numTBt4.Message = Nothing
        Me.numTBt4.MessageLabelCommand = Nothing
        Me.numTBt4.MessageObject = Nothing
        Me.numTBt4.MessageToolStripStatusLabel = Nothing
        Me.numTBt4.Name = "numTBt4"
        Me.numTBt4.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTBt4.ReadOnly = True
        Me.numTBt4.Size = New System.Drawing.Size(42, 19)
        Me.numTBt4.SkipByLength = False
        Me.numTBt4.TabIndex = 37
        Me.numTBt4.TabStop = False
        Me.numTBt4.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTBt4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(13, 440)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(244, 12)
        Me.Label51.TabIndex = 36
        Me.Label51.Text = "t4:はぎ取り戻し工法で表土整地を行う時間(h/ha)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(73, 422)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(86, 12)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "=-6.6A+0.3F+1.2"
        '
        'numTBt3
        '
        Me.numTBt3.BackColor = System.Drawing.SystemColors.Info
        Me.numTBt3.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTBt3.Location = New System.Drawing.Point(25, 418)
        Me.numTBt3.Message = Nothing
        Me.numTBt3.MessageLabelCommand = Nothing
        Me.numTBt3.MessageObject = Nothing
        Me.numTBt3.MessageToolStripStatusLabel = Nothing
        Me.numTBt3.Name = "numTBt3"
        Me.numTBt3.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTBt3.ReadOnly = True
        Me.numTBt3.Size = New System.Drawing.Size(42, 19)
        Me.numTBt3.SkipByLength = False
        Me.numTBt3.TabIndex = 34
        Me.numTBt3.TabStop = False
        Me.numTBt3.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTBt3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(13, 403)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(241, 12)
        Me.Label53.TabIndex = 33
        Me.Label53.Text = "t3:はぎ取り戻し工法で表土戻しを行う時間(h/ha)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(73, 385)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(146, 12)
        Me.Label54.TabIndex = 32
        Me.Label54.Text = "=-23.5A+24.3B+D+0.1F+19.2"
        '
        'numTBt2
        '
        Me.numTBt2.BackColor = System.Drawing.SystemColors.Info
        Me.numTBt2.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTBt2.Location = New System.Drawing.Point(25, 381)
        Me.numTBt2.Message = Nothing
        Me.numTBt2.MessageLabelCommand = Nothing
        Me.numTBt2.MessageObject = Nothing
        Me.numTBt2.MessageToolStripStatusLabel = Nothing
        Me.numTBt2.Name = "numTBt2"
        Me.numTBt2.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTBt2.ReadOnly = True
        Me.numTBt2.Size = New System.Drawing.Size(42, 19)
        Me.numTBt2.SkipByLength = False
        Me.numTBt2.TabIndex = 31
        Me.numTBt2.TabStop = False
        Me.numTBt2.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTBt2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(13, 366)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(242, 12)
        Me.Label55.TabIndex = 30
        Me.Label55.Text = "t2:はぎ取り戻し工法で表土をはぎ取る時間(h/ha)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(73, 348)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(140, 12)
        Me.Label56.TabIndex = 29
        Me.Label56.Text = "=-7.7A+115.3B+D+0.9F-0.9"
        '
        'numTBt1
        '
        Me.numTBt1.BackColor = System.Drawing.SystemColors.Info
        Me.numTBt1.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTBt1.Location = New System.Drawing.Point(25, 344)
        Me.numTBt1.Message = Nothing
        Me.numTBt1.MessageLabelCommand = Nothing
        Me.numTBt1.MessageObject = Nothing
        Me.numTBt1.MessageToolStripStatusLabel = Nothing
        Me.numTBt1.Name = "numTBt1"
        Me.numTBt1.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTBt1.ReadOnly = True
        Me.numTBt1.Size = New System.Drawing.Size(42, 19)
        Me.numTBt1.SkipByLength = False
        Me.numTBt1.TabIndex = 28
        Me.numTBt1.TabStop = False
        Me.numTBt1.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTBt1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(13, 329)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(301, 12)
        Me.Label57.TabIndex = 27
        Me.Label57.Text = "t1:順送り工法で表土をはぎ取り、戻し、整地を行う時間(h/ha)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(245, 311)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(37, 12)
        Me.Label58.TabIndex = 26
        Me.Label58.Text = "(時間)"
        '
        'numTB
        '
        Me.numTB.BackColor = System.Drawing.SystemColors.Info
        Me.numTB.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTB.Location = New System.Drawing.Point(139, 307)
        Me.numTB.Message = Nothing
        Me.numTB.MessageLabelCommand = Nothing
        Me.numTB.MessageObject = Nothing
        Me.numTB.MessageToolStripStatusLabel = Nothing
        Me.numTB.Name = "numTB"
        Me.numTB.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTB.ReadOnly = True
        Me.numTB.Size = New System.Drawing.Size(100, 19)
        Me.numTB.SkipByLength = False
        Me.numTB.TabIndex = 25
        Me.numTB.TabStop = False
        Me.numTB.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(3, 311)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(130, 12)
        Me.Label59.TabIndex = 24
        Me.Label59.Text = "バックホウの運転時間(TB)"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(73, 274)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(92, 12)
        Me.Label45.TabIndex = 23
        Me.Label45.Text = "=-7.6A+2.5E+13.5"
        '
        'numTDt7
        '
        Me.numTDt7.BackColor = System.Drawing.SystemColors.Info
        Me.numTDt7.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTDt7.Location = New System.Drawing.Point(25, 270)
        Me.numTDt7.Message = Nothing
        Me.numTDt7.MessageLabelCommand = Nothing
        Me.numTDt7.MessageObject = Nothing
        Me.numTDt7.MessageToolStripStatusLabel = Nothing
        Me.numTDt7.Name = "numTDt7"
        Me.numTDt7.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTDt7.ReadOnly = True
        Me.numTDt7.Size = New System.Drawing.Size(42, 19)
        Me.numTDt7.SkipByLength = False
        Me.numTDt7.TabIndex = 22
        Me.numTDt7.TabStop = False
        Me.numTDt7.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTDt7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(13, 255)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(149, 12)
        Me.Label44.TabIndex = 21
        Me.Label44.Text = "t7:基盤整地を行う時間(h/ha)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(73, 237)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(86, 12)
        Me.Label43.TabIndex = 20
        Me.Label43.Text = "=-2.4A+3.0E+2.4"
        '
        'numTDt6
        '
        Me.numTDt6.BackColor = System.Drawing.SystemColors.Info
        Me.numTDt6.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTDt6.Location = New System.Drawing.Point(25, 233)
        Me.numTDt6.Message = Nothing
        Me.numTDt6.MessageLabelCommand = Nothing
        Me.numTDt6.MessageObject = Nothing
        Me.numTDt6.MessageToolStripStatusLabel = Nothing
        Me.numTDt6.Name = "numTDt6"
        Me.numTDt6.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTDt6.ReadOnly = True
        Me.numTDt6.Size = New System.Drawing.Size(42, 19)
        Me.numTDt6.SkipByLength = False
        Me.numTDt6.TabIndex = 19
        Me.numTDt6.TabStop = False
        Me.numTDt6.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTDt6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(13, 218)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(149, 12)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "t6:畦畔築立を行う時間(h/ha)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(73, 200)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(162, 12)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "=1,070.0A×B+6.9C+D+1.7E+1.6"
        '
        'numTDt5
        '
        Me.numTDt5.BackColor = System.Drawing.SystemColors.Info
        Me.numTDt5.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTDt5.Location = New System.Drawing.Point(25, 196)
        Me.numTDt5.Message = Nothing
        Me.numTDt5.MessageLabelCommand = Nothing
        Me.numTDt5.MessageObject = Nothing
        Me.numTDt5.MessageToolStripStatusLabel = Nothing
        Me.numTDt5.Name = "numTDt5"
        Me.numTDt5.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTDt5.ReadOnly = True
        Me.numTDt5.Size = New System.Drawing.Size(42, 19)
        Me.numTDt5.SkipByLength = False
        Me.numTDt5.TabIndex = 16
        Me.numTDt5.TabStop = False
        Me.numTDt5.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTDt5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(13, 181)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(149, 12)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "t5:基盤切盛を行う時間(h/ha)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(73, 163)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 12)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "=-5.9A+16.7"
        '
        'numTDt4
        '
        Me.numTDt4.BackColor = System.Drawing.SystemColors.Info
        Me.numTDt4.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTDt4.Location = New System.Drawing.Point(25, 159)
        Me.numTDt4.Message = Nothing
        Me.numTDt4.MessageLabelCommand = Nothing
        Me.numTDt4.MessageObject = Nothing
        Me.numTDt4.MessageToolStripStatusLabel = Nothing
        Me.numTDt4.Name = "numTDt4"
        Me.numTDt4.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTDt4.ReadOnly = True
        Me.numTDt4.Size = New System.Drawing.Size(42, 19)
        Me.numTDt4.SkipByLength = False
        Me.numTDt4.TabIndex = 13
        Me.numTDt4.TabStop = False
        Me.numTDt4.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTDt4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(13, 144)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(244, 12)
        Me.Label38.TabIndex = 12
        Me.Label38.Text = "t4:はぎ取り戻し工法で表土整地を行う時間(h/ha)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(73, 126)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 12)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "=3.8A+F-5.0"
        '
        'numTDt3
        '
        Me.numTDt3.BackColor = System.Drawing.SystemColors.Info
        Me.numTDt3.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTDt3.Location = New System.Drawing.Point(25, 122)
        Me.numTDt3.Message = Nothing
        Me.numTDt3.MessageLabelCommand = Nothing
        Me.numTDt3.MessageObject = Nothing
        Me.numTDt3.MessageToolStripStatusLabel = Nothing
        Me.numTDt3.Name = "numTDt3"
        Me.numTDt3.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTDt3.ReadOnly = True
        Me.numTDt3.Size = New System.Drawing.Size(42, 19)
        Me.numTDt3.SkipByLength = False
        Me.numTDt3.TabIndex = 10
        Me.numTDt3.TabStop = False
        Me.numTDt3.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTDt3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(13, 107)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(241, 12)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "t3:はぎ取り戻し工法で表土戻しを行う時間(h/ha)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(73, 89)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(134, 12)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "=5.5A+55.5B+D+1.1F-13.8"
        '
        'numTDt2
        '
        Me.numTDt2.BackColor = System.Drawing.SystemColors.Info
        Me.numTDt2.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTDt2.Location = New System.Drawing.Point(25, 85)
        Me.numTDt2.Message = Nothing
        Me.numTDt2.MessageLabelCommand = Nothing
        Me.numTDt2.MessageObject = Nothing
        Me.numTDt2.MessageToolStripStatusLabel = Nothing
        Me.numTDt2.Name = "numTDt2"
        Me.numTDt2.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTDt2.ReadOnly = True
        Me.numTDt2.Size = New System.Drawing.Size(42, 19)
        Me.numTDt2.SkipByLength = False
        Me.numTDt2.TabIndex = 7
        Me.numTDt2.TabStop = False
        Me.numTDt2.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTDt2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(13, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(242, 12)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "t2:はぎ取り戻し工法で表土をはぎ取る時間(h/ha)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(73, 52)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(134, 12)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "=9.2A+113.8B+D+1.0F-8.5"
        '
        'numTDt1
        '
        Me.numTDt1.BackColor = System.Drawing.SystemColors.Info
        Me.numTDt1.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTDt1.Location = New System.Drawing.Point(25, 48)
        Me.numTDt1.Message = Nothing
        Me.numTDt1.MessageLabelCommand = Nothing
        Me.numTDt1.MessageObject = Nothing
        Me.numTDt1.MessageToolStripStatusLabel = Nothing
        Me.numTDt1.Name = "numTDt1"
        Me.numTDt1.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTDt1.ReadOnly = True
        Me.numTDt1.Size = New System.Drawing.Size(42, 19)
        Me.numTDt1.SkipByLength = False
        Me.numTDt1.TabIndex = 4
        Me.numTDt1.TabStop = False
        Me.numTDt1.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTDt1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(13, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(301, 12)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "t1:順送り工法で表土をはぎ取り、戻し、整地を行う時間(h/ha)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(249, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "(時間)"
        '
        'numTD
        '
        Me.numTD.BackColor = System.Drawing.SystemColors.Info
        Me.numTD.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTD.Location = New System.Drawing.Point(143, 6)
        Me.numTD.Message = Nothing
        Me.numTD.MessageLabelCommand = Nothing
        Me.numTD.MessageObject = Nothing
        Me.numTD.MessageToolStripStatusLabel = Nothing
        Me.numTD.Name = "numTD"
        Me.numTD.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTD.ReadOnly = True
        Me.numTD.Size = New System.Drawing.Size(100, 19)
        Me.numTD.SkipByLength = False
        Me.numTD.TabIndex = 1
        Me.numTD.TabStop = False
        Me.numTD.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTD.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "ブルドーザの運転時間(TD)"
        '
        'UcGroupBox2
        '
        Me.UcGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox2.Controls.Add(Me.numD_TB)
        Me.UcGroupBox2.Controls.Add(Me.numD_TD)
        Me.UcGroupBox2.Controls.Add(Me.numF)
        Me.UcGroupBox2.Controls.Add(Me.Label31)
        Me.UcGroupBox2.Controls.Add(Me.cmbE)
        Me.UcGroupBox2.Controls.Add(Me.Label30)
        Me.UcGroupBox2.Controls.Add(Me.Label28)
        Me.UcGroupBox2.Controls.Add(Me.Label27)
        Me.UcGroupBox2.Controls.Add(Me.Label26)
        Me.UcGroupBox2.Controls.Add(Me.Label24)
        Me.UcGroupBox2.Controls.Add(Me.numCc)
        Me.UcGroupBox2.Controls.Add(Me.numCb)
        Me.UcGroupBox2.Controls.Add(Me.Label23)
        Me.UcGroupBox2.Controls.Add(Me.numCa)
        Me.UcGroupBox2.Controls.Add(Me.Label22)
        Me.UcGroupBox2.Controls.Add(Me.Label19)
        Me.UcGroupBox2.Controls.Add(Me.Label18)
        Me.UcGroupBox2.Controls.Add(Me.numC)
        Me.UcGroupBox2.Controls.Add(Me.Label17)
        Me.UcGroupBox2.Controls.Add(Me.numB)
        Me.UcGroupBox2.Controls.Add(Me.numA)
        Me.UcGroupBox2.Controls.Add(Me.Label15)
        Me.UcGroupBox2.Controls.Add(Me.Label7)
        Me.UcGroupBox2.Controls.Add(Me.Label1)
        Me.UcGroupBox2.Controls.Add(Me.numTR2)
        Me.UcGroupBox2.Controls.Add(Me.Label2)
        Me.UcGroupBox2.Controls.Add(Me.Label25)
        Me.UcGroupBox2.Controls.Add(Me.numTR1)
        Me.UcGroupBox2.Controls.Add(Me.Label16)
        Me.UcGroupBox2.Controls.Add(Me.cmbConstructionMethod)
        Me.UcGroupBox2.Controls.Add(Me.cmbD)
        Me.UcGroupBox2.Controls.Add(Me.Label29)
        Me.UcGroupBox2.FadeIn = False
        Me.UcGroupBox2.Location = New System.Drawing.Point(5, 3)
        Me.UcGroupBox2.MinimumHeight = 100
        Me.UcGroupBox2.MinimumWidth = 200
        Me.UcGroupBox2.Name = "UcGroupBox2"
        Me.UcGroupBox2.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox2.Size = New System.Drawing.Size(522, 282)
        Me.UcGroupBox2.SizeStep = 2
        Me.UcGroupBox2.TabIndex = 0
        Me.UcGroupBox2.Text = "工法選択"
        Me.UcGroupBox2.TimeStep = 100
        Me.UcGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'numD_TB
        '
        Me.numD_TB.BackColor = System.Drawing.SystemColors.Info
        Me.numD_TB.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numD_TB.Location = New System.Drawing.Point(196, 252)
        Me.numD_TB.Message = Nothing
        Me.numD_TB.MessageLabelCommand = Nothing
        Me.numD_TB.MessageObject = Nothing
        Me.numD_TB.MessageToolStripStatusLabel = Nothing
        Me.numD_TB.Name = "numD_TB"
        Me.numD_TB.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numD_TB.ReadOnly = True
        Me.numD_TB.Size = New System.Drawing.Size(100, 19)
        Me.numD_TB.SkipByLength = False
        Me.numD_TB.TabIndex = 31
        Me.numD_TB.TabStop = False
        Me.numD_TB.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numD_TB.Visible = False
        Me.numD_TB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'numD_TD
        '
        Me.numD_TD.BackColor = System.Drawing.SystemColors.Info
        Me.numD_TD.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numD_TD.Location = New System.Drawing.Point(73, 252)
        Me.numD_TD.Message = Nothing
        Me.numD_TD.MessageLabelCommand = Nothing
        Me.numD_TD.MessageObject = Nothing
        Me.numD_TD.MessageToolStripStatusLabel = Nothing
        Me.numD_TD.Name = "numD_TD"
        Me.numD_TD.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numD_TD.ReadOnly = True
        Me.numD_TD.Size = New System.Drawing.Size(100, 19)
        Me.numD_TD.SkipByLength = False
        Me.numD_TD.TabIndex = 30
        Me.numD_TD.TabStop = False
        Me.numD_TD.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numD_TD.Visible = False
        Me.numD_TD.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'numF
        '
        Me.numF.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numF.Location = New System.Drawing.Point(28, 210)
        Me.numF.Message = Nothing
        Me.numF.MessageLabelCommand = Nothing
        Me.numF.MessageObject = Nothing
        Me.numF.MessageToolStripStatusLabel = Nothing
        Me.numF.Name = "numF"
        Me.numF.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numF.Size = New System.Drawing.Size(100, 19)
        Me.numF.SkipByLength = False
        Me.numF.TabIndex = 27
        Me.numF.Text = "0"
        Me.numF.Value = 0
        Me.numF.ValueType = Janus.Windows.GridEX.NumericEditValueType.SingleFormat
        Me.numF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 195)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(218, 12)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "F:整備前のほ場からはぎ取る表土の厚さ(cm)"
        '
        'cmbE
        '
        Me.cmbE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbE.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbE.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.All
        Me.cmbE.Initialize = False
        Me.cmbE.Location = New System.Drawing.Point(28, 168)
        Me.cmbE.Message = Nothing
        Me.cmbE.MessageLabelCommand = Nothing
        Me.cmbE.MessageObject = Nothing
        Me.cmbE.MessageToolStripStatusLabel = Nothing
        Me.cmbE.Name = "cmbE"
        Me.cmbE.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbE.Size = New System.Drawing.Size(193, 19)
        Me.cmbE.TabIndex = 25
        Me.cmbE.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 153)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(86, 12)
        Me.Label30.TabIndex = 24
        Me.Label30.Text = "E:基盤土質状態"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(422, 163)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 12)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "(0≦c≦1）"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(422, 138)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(57, 12)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "(0≦b≦1）"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(283, 163)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(73, 12)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "c:湿田面積率"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(283, 138)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 12)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "b:半湿田面積率"
        '
        'numCc
        '
        Me.numCc.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numCc.Location = New System.Drawing.Point(374, 159)
        Me.numCc.Message = Nothing
        Me.numCc.MessageLabelCommand = Nothing
        Me.numCc.MessageObject = Nothing
        Me.numCc.MessageToolStripStatusLabel = Nothing
        Me.numCc.Name = "numCc"
        Me.numCc.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numCc.Size = New System.Drawing.Size(42, 19)
        Me.numCc.SkipByLength = False
        Me.numCc.TabIndex = 22
        Me.numCc.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numCc.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'numCb
        '
        Me.numCb.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numCb.Location = New System.Drawing.Point(374, 134)
        Me.numCb.Message = Nothing
        Me.numCb.MessageLabelCommand = Nothing
        Me.numCb.MessageObject = Nothing
        Me.numCb.MessageToolStripStatusLabel = Nothing
        Me.numCb.Name = "numCb"
        Me.numCb.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numCb.Size = New System.Drawing.Size(42, 19)
        Me.numCb.SkipByLength = False
        Me.numCb.TabIndex = 19
        Me.numCb.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numCb.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(422, 113)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(57, 12)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "(0≦a≦1）"
        '
        'numCa
        '
        Me.numCa.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numCa.Location = New System.Drawing.Point(374, 109)
        Me.numCa.Message = Nothing
        Me.numCa.MessageLabelCommand = Nothing
        Me.numCa.MessageObject = Nothing
        Me.numCa.MessageToolStripStatusLabel = Nothing
        Me.numCa.Name = "numCa"
        Me.numCa.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numCa.Size = New System.Drawing.Size(42, 19)
        Me.numCa.SkipByLength = False
        Me.numCa.TabIndex = 16
        Me.numCa.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numCa.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(283, 113)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 12)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "a:乾田面積率"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(134, 130)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(101, 12)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "（例 1/200→0.005）"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(401, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "=a+2b+3c"
        '
        'numC
        '
        Me.numC.BackColor = System.Drawing.SystemColors.Info
        Me.numC.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numC.Location = New System.Drawing.Point(295, 84)
        Me.numC.Message = Nothing
        Me.numC.MessageLabelCommand = Nothing
        Me.numC.MessageObject = Nothing
        Me.numC.MessageToolStripStatusLabel = Nothing
        Me.numC.Name = "numC"
        Me.numC.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numC.ReadOnly = True
        Me.numC.Size = New System.Drawing.Size(100, 19)
        Me.numC.SkipByLength = False
        Me.numC.TabIndex = 13
        Me.numC.TabStop = False
        Me.numC.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numC.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(273, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 12)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "C:現況排水状況"
        '
        'numB
        '
        Me.numB.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numB.FormatString = "#,##0.000"
        Me.numB.Location = New System.Drawing.Point(28, 126)
        Me.numB.Message = Nothing
        Me.numB.MessageLabelCommand = Nothing
        Me.numB.MessageObject = Nothing
        Me.numB.MessageToolStripStatusLabel = Nothing
        Me.numB.Name = "numB"
        Me.numB.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numB.Size = New System.Drawing.Size(100, 19)
        Me.numB.SkipByLength = False
        Me.numB.TabIndex = 10
        Me.numB.Text = "0.000"
        Me.numB.Value = New Decimal(New Integer() {0, 0, 0, 196608})
        Me.numB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'numA
        '
        Me.numA.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numA.Location = New System.Drawing.Point(28, 84)
        Me.numA.Message = Nothing
        Me.numA.MessageLabelCommand = Nothing
        Me.numA.MessageObject = Nothing
        Me.numA.MessageToolStripStatusLabel = Nothing
        Me.numA.Name = "numA"
        Me.numA.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numA.Size = New System.Drawing.Size(100, 19)
        Me.numA.SkipByLength = False
        Me.numA.TabIndex = 8
        Me.numA.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 111)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(193, 12)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "B:計画区画短辺方向の現況平均勾配"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 12)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "A:計画平均区画面積(ha)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(479, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "(人)"
        '
        'numTR2
        '
        Me.numTR2.BackColor = System.Drawing.SystemColors.Info
        Me.numTR2.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTR2.Location = New System.Drawing.Point(373, 42)
        Me.numTR2.Message = Nothing
        Me.numTR2.MessageLabelCommand = Nothing
        Me.numTR2.MessageObject = Nothing
        Me.numTR2.MessageToolStripStatusLabel = Nothing
        Me.numTR2.Name = "numTR2"
        Me.numTR2.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTR2.ReadOnly = True
        Me.numTR2.Size = New System.Drawing.Size(100, 19)
        Me.numTR2.SkipByLength = False
        Me.numTR2.TabIndex = 5
        Me.numTR2.TabStop = False
        Me.numTR2.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTR2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(273, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "普通作業員(TR2)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(194, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 12)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "(人)"
        '
        'numTR1
        '
        Me.numTR1.BackColor = System.Drawing.SystemColors.Info
        Me.numTR1.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.All
        Me.numTR1.Location = New System.Drawing.Point(88, 42)
        Me.numTR1.Message = Nothing
        Me.numTR1.MessageLabelCommand = Nothing
        Me.numTR1.MessageObject = Nothing
        Me.numTR1.MessageToolStripStatusLabel = Nothing
        Me.numTR1.Name = "numTR1"
        Me.numTR1.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.numTR1.ReadOnly = True
        Me.numTR1.Size = New System.Drawing.Size(100, 19)
        Me.numTR1.SkipByLength = False
        Me.numTR1.TabIndex = 2
        Me.numTR1.TabStop = False
        Me.numTR1.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTR1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 12)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "世話役(TR1)"
        '
        'cmbConstructionMethod
        '
        Me.cmbConstructionMethod.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbConstructionMethod.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbConstructionMethod.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.All
        Me.cmbConstructionMethod.Initialize = False
        Me.cmbConstructionMethod.Location = New System.Drawing.Point(8, 17)
        Me.cmbConstructionMethod.Message = Nothing
        Me.cmbConstructionMethod.MessageLabelCommand = Nothing
        Me.cmbConstructionMethod.MessageObject = Nothing
        Me.cmbConstructionMethod.MessageToolStripStatusLabel = Nothing
        Me.cmbConstructionMethod.Name = "cmbConstructionMethod"
        Me.cmbConstructionMethod.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbConstructionMethod.Size = New System.Drawing.Size(504, 19)
        Me.cmbConstructionMethod.TabIndex = 0
        Me.cmbConstructionMethod.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbD
        '
        Me.cmbD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbD.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbD.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.All
        Me.cmbD.Initialize = False
        Me.cmbD.Location = New System.Drawing.Point(28, 252)
        Me.cmbD.Message = Nothing
        Me.cmbD.MessageLabelCommand = Nothing
        Me.cmbD.MessageObject = Nothing
        Me.cmbD.MessageToolStripStatusLabel = Nothing
        Me.cmbD.Name = "cmbD"
        Me.cmbD.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbD.Size = New System.Drawing.Size(484, 19)
        Me.cmbD.TabIndex = 29
        Me.cmbD.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 237)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(126, 12)
        Me.Label29.TabIndex = 28
        Me.Label29.Text = "D:障害物状況による時間"
        '
        'tabShowGrid
        '
        Me.tabShowGrid.Controls.Add(Me.UcGroupBox16)
        Me.tabShowGrid.Location = New System.Drawing.Point(1, 20)
        Me.tabShowGrid.Name = "tabShowGrid"
        Me.tabShowGrid.Size = New System.Drawing.Size(524, 384)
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
        Me.UcGroupBox16.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox16.Size = New System.Drawing.Size(514, 378)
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
        Me.grdSekoLineItem.ColumnSetHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.grdSekoLineItem.CtrlColumn = Nothing
        Me.grdSekoLineItem.DataFont = Nothing
        grdSekoLineItem_DesignTimeLayout.LayoutString = resources.GetString("grdSekoLineItem_DesignTimeLayout.LayoutString")
        Me.grdSekoLineItem.DesignTimeLayout = grdSekoLineItem_DesignTimeLayout
        Me.grdSekoLineItem.EmptyRows = True
        Me.grdSekoLineItem.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.grdSekoLineItem.GroupByBoxVisible = False
        Me.grdSekoLineItem.HeaderFont = Nothing
        Me.grdSekoLineItem.HeaderPrint = True
        Me.grdSekoLineItem.LeftMargin = 0!
        Me.grdSekoLineItem.Location = New System.Drawing.Point(6, 18)
        Me.grdSekoLineItem.Message = Nothing
        Me.grdSekoLineItem.MessageLabelCommand = Nothing
        Me.grdSekoLineItem.MessageObject = Nothing
        Me.grdSekoLineItem.MessageToolStripStatusLabel = Nothing
        Me.grdSekoLineItem.Name = "grdSekoLineItem"
        Me.grdSekoLineItem.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Blue
        Me.grdSekoLineItem.PrintHeight = 0!
        Me.grdSekoLineItem.PrintWidth = 0!
        Me.grdSekoLineItem.RowHeight = 3.0!
        Me.grdSekoLineItem.Size = New System.Drawing.Size(502, 354)
        Me.grdSekoLineItem.SortID = "SortID"
        Me.grdSekoLineItem.TabIndex = 0
        Me.grdSekoLineItem.TagCount = 11
        Me.grdSekoLineItem.TagLine = False
        Me.grdSekoLineItem.TopMargin = 0!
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
        Me.UcGridEx1.LeftMargin = 0!
        Me.UcGridEx1.Location = New System.Drawing.Point(0, 0)
        Me.UcGridEx1.Message = Nothing
        Me.UcGridEx1.MessageLabelCommand = Nothing
        Me.UcGridEx1.MessageObject = Nothing
        Me.UcGridEx1.MessageToolStripStatusLabel = Nothing
        Me.UcGridEx1.Name = "UcGridEx1"
        Me.UcGridEx1.PrintHeight = 0!
        Me.UcGridEx1.PrintWidth = 0!
        Me.UcGridEx1.RowHeight = 3.0!
        Me.UcGridEx1.Size = New System.Drawing.Size(548, 378)
        Me.UcGridEx1.SortID = "SortID"
        Me.UcGridEx1.TabIndex = 0
        Me.UcGridEx1.TagCount = 11
        Me.UcGridEx1.TagLine = False
        Me.UcGridEx1.TopMargin = 0!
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
        Me.tabMessage.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Default
        Me.tabMessage.Size = New System.Drawing.Size(200, 523)
        Me.tabMessage.TabIndex = 3
        Me.tabMessage.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.tabMessage.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.UcGroupBox1)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 20)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(198, 502)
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
        Me.UcGroupBox1.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox1.Size = New System.Drawing.Size(192, 491)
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
        Me.Panel2.Size = New System.Drawing.Size(734, 56)
        Me.Panel2.TabIndex = 5
        '
        'UcButton5
        '
        Me.UcButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcButton5.DualText = Nothing
        Me.UcButton5.DualTextFont = Nothing
        Me.UcButton5.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.UcButton5.DummyButton = True
        Me.UcButton5.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Far
        Me.UcButton5.ImageSize = New System.Drawing.Size(32, 32)
        Me.UcButton5.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
        Me.UcButton5.Location = New System.Drawing.Point(246, 0)
        Me.UcButton5.Message = Nothing
        Me.UcButton5.MessageLabelCommand = Nothing
        Me.UcButton5.MessageObject = Nothing
        Me.UcButton5.MessageToolStripStatusLabel = Nothing
        Me.UcButton5.Name = "UcButton5"
        Me.UcButton5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcButton5.Size = New System.Drawing.Size(406, 56)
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
        Me.btnCancel.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Far
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
        Me.btnCancel.Location = New System.Drawing.Point(652, 0)
        Me.btnCancel.Message = "編集内容をキャンセルします。"
        Me.btnCancel.MessageLabelCommand = Nothing
        Me.btnCancel.MessageObject = Nothing
        Me.btnCancel.MessageToolStripStatusLabel = Nothing
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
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
        Me.btnNext.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Far
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
        Me.btnNext.Location = New System.Drawing.Point(164, 0)
        Me.btnNext.Message = "次のステップへ進みます。"
        Me.btnNext.MessageLabelCommand = Nothing
        Me.btnNext.MessageObject = Nothing
        Me.btnNext.MessageToolStripStatusLabel = Nothing
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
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
        Me.btnBack.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Far
        Me.btnBack.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnBack.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
        Me.btnBack.Location = New System.Drawing.Point(82, 0)
        Me.btnBack.Message = "前のステップへ戻ります。"
        Me.btnBack.MessageLabelCommand = Nothing
        Me.btnBack.MessageObject = Nothing
        Me.btnBack.MessageToolStripStatusLabel = Nothing
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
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
        Me.btnOK.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Far
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Far
        Me.btnOK.Location = New System.Drawing.Point(0, 0)
        Me.btnOK.Message = "編集内容を登録します。"
        Me.btnOK.MessageLabelCommand = Nothing
        Me.btnOK.MessageObject = Nothing
        Me.btnOK.MessageToolStripStatusLabel = Nothing
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnOK.Size = New System.Drawing.Size(82, 56)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "登録"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ImageSize = New System.Drawing.Size(16, 16)
        Me.RibbonStatusBar1.LeftPanelCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.lblMessage})
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 579)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Office2007ColorScheme = CType(2, Janus.Windows.Ribbon.Office2007ColorScheme)
        Me.RibbonStatusBar1.Office2007CustomColor = System.Drawing.Color.Empty
        Me.RibbonStatusBar1.ShowToolTips = False
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(734, 23)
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
        Me.ClientSize = New System.Drawing.Size(734, 602)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 636)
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
        CType(Me.UcGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox6.ResumeLayout(False)
        CType(Me.UcGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox4.ResumeLayout(False)
        Me.tabZairyohi.ResumeLayout(False)
        Me.tabZairyohi.PerformLayout()
        Me.tabUntentanka.ResumeLayout(False)
        Me.tabUntentanka.PerformLayout()
        CType(Me.UcGroupBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox19.ResumeLayout(False)
        CType(Me.UcGroupBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox18.ResumeLayout(False)
        Me.tabCalc.ResumeLayout(False)
        CType(Me.UcGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox13.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.UcGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox2.ResumeLayout(False)
        Me.UcGroupBox2.PerformLayout()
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
