Partial Class F000_IconMain
    Inherits System.Windows.Forms.Form

    'NOTE: 下列程序為 Windows Form 設計工具所需的。
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F000_IconMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.BtPrintWork = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.bnSchedule = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.關於這個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.使用權聲明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.最新消息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.線上技術支援ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.線上使用手冊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.檢查更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TS縮至工作列 = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenu即時通訊 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.新增留言ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.閱讀留言ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.歷史訊息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContMenu收款 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.收款反沖銷ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.已收未沖明細ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退貨沖銷明細ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator()
        Me.未收款報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.未收款月份表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.已收款日報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.業務未收款ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenu採購 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.conMenu物料請購單 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.conMenu物料採購單 = New System.Windows.Forms.ToolStripMenuItem()
        Me.紙張採購單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.採購明細表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContMenu付款 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu付款單 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu付款沖銷 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu付款反沖銷 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu已付未沖 = New System.Windows.Forms.ToolStripMenuItem()
        Me.未付款明細表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu應收票據 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenuItem應收票據 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem應收批次託收 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem支票託收簿 = New System.Windows.Forms.ToolStripMenuItem()
        Me.應收票據兌現ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.應收票據報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu應付票據 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenuItem應付票據管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem應付票據兌現 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem應付票據報表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.應付票據列印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.支票簽收回條ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContMenu銀行資金 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenuItem銀行對帳 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem資金預估 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspMenuItem轉帳明細表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.存提款ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.轉帳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConttMenu財會報表 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenuItem日記帳 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem分類帳 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem試算表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.損益表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.資產負債表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConMenu銷項發票 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenuItem銷項發票 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem銷項發票報表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItemz發票驗證 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem發票簿管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsMenuItem銷貨折讓管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.銷項折讓報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator()
        Me.油單發票列印設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.發票列印設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu進項發票 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenuItem進項發票 = New System.Windows.Forms.ToolStripMenuItem()
        Me.進項發票報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsMenuItem進項折讓管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.進項折讓報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu選項設定 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenu系統選項設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu個人偏好設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.自動通知設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu清單設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.公用路徑設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SQL連線設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.公司資料設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.報表文件編碼設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.語系ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.自動選擇ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.正體中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.簡體中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu工具 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenu單位換算 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu箱數計算 = New System.Windows.Forms.ToolStripMenuItem()
        Me.密碼變更ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.外部資料匯入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.印表機設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripSeparator()
        Me.資料備份ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.資訊看板ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.條碼掃描工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.標籤列印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.外部標籤列印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自訂標籤列印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保護模式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.變更密碼ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.總監督工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.資料庫轉入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.客戶批次轉換ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.工程師工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu報表 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.每日新印件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.完工日報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.銷貨日報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.設計日報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsMenu廠客戶報表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.客戶郵寄標籤ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.廠商郵寄標籤ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.工作報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.設計管理報表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.印件刀模清單ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.工單訂單報表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.訂單管理報表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.銷貨明細表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.進貨明細表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.營業報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.公司營業額統計ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.業績成本分析表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.印件分析統計圖ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.業務營業統計圖ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.業務業績比較圖ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.客戶業績排名表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.廠商業績排名表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.工單成本分析表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.異常管理報表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.銷貨嘜頭標籤ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu會計基資 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenuItem銀行代碼設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem往來帳戶設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem會計科目設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem系統對應科目 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.開帳作業ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.開帳期初設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu產品 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenu產品基資 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu產品庫存管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu產品盤點調整 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu產品管理報表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMen物料 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenu物料基本資料 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu物料庫存 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu物料盤點調整 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu物料管理報表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu成本管理 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenu成本管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu匯出到Excel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenu從Excel匯入 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu基資 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenu倉庫設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.常用紙張尺寸設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu薪資管理 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsMenu薪資管理 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem薪資名稱設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMenuItem薪資管理報表 = New System.Windows.Forms.ToolStripMenuItem()
        Me.薪資轉帳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.picTitlePictue = New System.Windows.Forms.PictureBox()
        Me.ContMenu對帳 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu獎金管理 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.ContextMenu即時通訊.SuspendLayout()
        Me.ContMenu收款.SuspendLayout()
        Me.ContextMenu採購.SuspendLayout()
        Me.ContMenu付款.SuspendLayout()
        Me.ConMenu應收票據.SuspendLayout()
        Me.ConMenu應付票據.SuspendLayout()
        Me.ContMenu銀行資金.SuspendLayout()
        Me.ConttMenu財會報表.SuspendLayout()
        Me.ConMenu銷項發票.SuspendLayout()
        Me.ConMenu進項發票.SuspendLayout()
        Me.ConMenu選項設定.SuspendLayout()
        Me.ConMenu工具.SuspendLayout()
        Me.ConMenu報表.SuspendLayout()
        Me.ConMenu會計基資.SuspendLayout()
        Me.ConMenu產品.SuspendLayout()
        Me.ConMen物料.SuspendLayout()
        Me.ConMenu成本管理.SuspendLayout()
        Me.ConMenu基資.SuspendLayout()
        Me.ConMenu薪資管理.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTitlePictue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContMenu對帳.SuspendLayout()
        Me.ConMenu獎金管理.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.TabPage4.Controls.Add(Me.Button27)
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.Controls.Add(Me.Button33)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.TabPage4.Controls.Add(Me.Button31)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.BtPrintWork)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.bnSchedule)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Name = "TabPage4"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        Me.ToolTip1.SetToolTip(Me.Label53, resources.GetString("Label53.ToolTip"))
        '
        'Button27
        '
        Me.Button27.AutoEllipsis = True
        resources.ApplyResources(Me.Button27, "Button27")
        Me.Button27.Name = "Button27"
        Me.ToolTip1.SetToolTip(Me.Button27, resources.GetString("Button27.ToolTip"))
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        Me.ToolTip1.SetToolTip(Me.Label59, resources.GetString("Label59.ToolTip"))
        '
        'Button33
        '
        Me.Button33.AutoEllipsis = True
        resources.ApplyResources(Me.Button33, "Button33")
        Me.Button33.Name = "Button33"
        Me.ToolTip1.SetToolTip(Me.Button33, resources.GetString("Button33.ToolTip"))
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        Me.ToolTip1.SetToolTip(Me.Label57, resources.GetString("Label57.ToolTip"))
        '
        'Button31
        '
        Me.Button31.AutoEllipsis = True
        resources.ApplyResources(Me.Button31, "Button31")
        Me.Button31.Name = "Button31"
        Me.ToolTip1.SetToolTip(Me.Button31, resources.GetString("Button31.ToolTip"))
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        Me.ToolTip1.SetToolTip(Me.Label56, resources.GetString("Label56.ToolTip"))
        '
        'BtPrintWork
        '
        Me.BtPrintWork.AutoEllipsis = True
        resources.ApplyResources(Me.BtPrintWork, "BtPrintWork")
        Me.BtPrintWork.Name = "BtPrintWork"
        Me.ToolTip1.SetToolTip(Me.BtPrintWork, resources.GetString("BtPrintWork.ToolTip"))
        Me.BtPrintWork.UseVisualStyleBackColor = True
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        Me.ToolTip1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        '
        'bnSchedule
        '
        Me.bnSchedule.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.bnSchedule.AutoEllipsis = True
        resources.ApplyResources(Me.bnSchedule, "bnSchedule")
        Me.bnSchedule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bnSchedule.Name = "bnSchedule"
        Me.ToolTip1.SetToolTip(Me.bnSchedule, resources.GetString("bnSchedule.ToolTip"))
        Me.bnSchedule.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        '
        'Button5
        '
        Me.Button5.AutoEllipsis = True
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Name = "Button5"
        Me.ToolTip1.SetToolTip(Me.Button5, resources.GetString("Button5.ToolTip"))
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(199, Byte), Integer))
        resources.ApplyResources(Me.ToolStrip4, "ToolStrip4")
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton11, Me.ToolStripSeparator3, Me.TS縮至工作列})
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Stretch = True
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.關於這個程式ToolStripMenuItem, Me.使用權聲明ToolStripMenuItem, Me.最新消息ToolStripMenuItem, Me.ToolStripMenuItem10, Me.線上技術支援ToolStripMenuItem, Me.線上使用手冊ToolStripMenuItem, Me.ToolStripMenuItem12, Me.檢查更新ToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripButton9, "ToolStripButton9")
        Me.ToolStripButton9.Name = "ToolStripButton9"
        '
        '關於這個程式ToolStripMenuItem
        '
        Me.關於這個程式ToolStripMenuItem.Name = "關於這個程式ToolStripMenuItem"
        resources.ApplyResources(Me.關於這個程式ToolStripMenuItem, "關於這個程式ToolStripMenuItem")
        '
        '使用權聲明ToolStripMenuItem
        '
        Me.使用權聲明ToolStripMenuItem.Name = "使用權聲明ToolStripMenuItem"
        resources.ApplyResources(Me.使用權聲明ToolStripMenuItem, "使用權聲明ToolStripMenuItem")
        '
        '最新消息ToolStripMenuItem
        '
        Me.最新消息ToolStripMenuItem.Name = "最新消息ToolStripMenuItem"
        resources.ApplyResources(Me.最新消息ToolStripMenuItem, "最新消息ToolStripMenuItem")
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        resources.ApplyResources(Me.ToolStripMenuItem10, "ToolStripMenuItem10")
        '
        '線上技術支援ToolStripMenuItem
        '
        Me.線上技術支援ToolStripMenuItem.Name = "線上技術支援ToolStripMenuItem"
        resources.ApplyResources(Me.線上技術支援ToolStripMenuItem, "線上技術支援ToolStripMenuItem")
        '
        '線上使用手冊ToolStripMenuItem
        '
        Me.線上使用手冊ToolStripMenuItem.Name = "線上使用手冊ToolStripMenuItem"
        resources.ApplyResources(Me.線上使用手冊ToolStripMenuItem, "線上使用手冊ToolStripMenuItem")
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        resources.ApplyResources(Me.ToolStripMenuItem12, "ToolStripMenuItem12")
        '
        '檢查更新ToolStripMenuItem
        '
        Me.檢查更新ToolStripMenuItem.Name = "檢查更新ToolStripMenuItem"
        resources.ApplyResources(Me.檢查更新ToolStripMenuItem, "檢查更新ToolStripMenuItem")
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton11, "ToolStripButton11")
        Me.ToolStripButton11.Name = "ToolStripButton11"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'TS縮至工作列
        '
        Me.TS縮至工作列.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TS縮至工作列.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.TS縮至工作列, "TS縮至工作列")
        Me.TS縮至工作列.Name = "TS縮至工作列"
        '
        'ContextMenu即時通訊
        '
        Me.ContextMenu即時通訊.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新增留言ToolStripMenuItem, Me.閱讀留言ToolStripMenuItem, Me.歷史訊息ToolStripMenuItem})
        Me.ContextMenu即時通訊.Name = "ContextMenuStrip1"
        Me.ContextMenu即時通訊.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenu即時通訊.ShowImageMargin = False
        resources.ApplyResources(Me.ContextMenu即時通訊, "ContextMenu即時通訊")
        '
        '新增留言ToolStripMenuItem
        '
        Me.新增留言ToolStripMenuItem.Name = "新增留言ToolStripMenuItem"
        resources.ApplyResources(Me.新增留言ToolStripMenuItem, "新增留言ToolStripMenuItem")
        '
        '閱讀留言ToolStripMenuItem
        '
        Me.閱讀留言ToolStripMenuItem.Name = "閱讀留言ToolStripMenuItem"
        resources.ApplyResources(Me.閱讀留言ToolStripMenuItem, "閱讀留言ToolStripMenuItem")
        '
        '歷史訊息ToolStripMenuItem
        '
        Me.歷史訊息ToolStripMenuItem.Name = "歷史訊息ToolStripMenuItem"
        resources.ApplyResources(Me.歷史訊息ToolStripMenuItem, "歷史訊息ToolStripMenuItem")
        '
        'ContMenu收款
        '
        Me.ContMenu收款.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.收款反沖銷ToolStripMenuItem, Me.已收未沖明細ToolStripMenuItem, Me.退貨沖銷明細ToolStripMenuItem, Me.ToolStripMenuItem24, Me.未收款報表ToolStripMenuItem, Me.未收款月份表ToolStripMenuItem, Me.已收款日報表ToolStripMenuItem, Me.ToolStripMenuItem25, Me.業務未收款ToolStripMenuItem})
        Me.ContMenu收款.Name = "ContextMenuStrip1"
        Me.ContMenu收款.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContMenu收款.ShowImageMargin = False
        resources.ApplyResources(Me.ContMenu收款, "ContMenu收款")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        '收款反沖銷ToolStripMenuItem
        '
        Me.收款反沖銷ToolStripMenuItem.Name = "收款反沖銷ToolStripMenuItem"
        resources.ApplyResources(Me.收款反沖銷ToolStripMenuItem, "收款反沖銷ToolStripMenuItem")
        '
        '已收未沖明細ToolStripMenuItem
        '
        Me.已收未沖明細ToolStripMenuItem.Name = "已收未沖明細ToolStripMenuItem"
        resources.ApplyResources(Me.已收未沖明細ToolStripMenuItem, "已收未沖明細ToolStripMenuItem")
        '
        '退貨沖銷明細ToolStripMenuItem
        '
        Me.退貨沖銷明細ToolStripMenuItem.Name = "退貨沖銷明細ToolStripMenuItem"
        resources.ApplyResources(Me.退貨沖銷明細ToolStripMenuItem, "退貨沖銷明細ToolStripMenuItem")
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        resources.ApplyResources(Me.ToolStripMenuItem24, "ToolStripMenuItem24")
        '
        '未收款報表ToolStripMenuItem
        '
        Me.未收款報表ToolStripMenuItem.Name = "未收款報表ToolStripMenuItem"
        resources.ApplyResources(Me.未收款報表ToolStripMenuItem, "未收款報表ToolStripMenuItem")
        '
        '未收款月份表ToolStripMenuItem
        '
        Me.未收款月份表ToolStripMenuItem.Name = "未收款月份表ToolStripMenuItem"
        resources.ApplyResources(Me.未收款月份表ToolStripMenuItem, "未收款月份表ToolStripMenuItem")
        '
        '已收款日報表ToolStripMenuItem
        '
        Me.已收款日報表ToolStripMenuItem.Name = "已收款日報表ToolStripMenuItem"
        resources.ApplyResources(Me.已收款日報表ToolStripMenuItem, "已收款日報表ToolStripMenuItem")
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        resources.ApplyResources(Me.ToolStripMenuItem25, "ToolStripMenuItem25")
        '
        '業務未收款ToolStripMenuItem
        '
        Me.業務未收款ToolStripMenuItem.Name = "業務未收款ToolStripMenuItem"
        resources.ApplyResources(Me.業務未收款ToolStripMenuItem, "業務未收款ToolStripMenuItem")
        '
        'ContextMenu採購
        '
        Me.ContextMenu採購.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.conMenu物料請購單, Me.ToolStripMenuItem3, Me.conMenu物料採購單, Me.紙張採購單ToolStripMenuItem, Me.ToolStripMenuItem9, Me.採購明細表ToolStripMenuItem})
        Me.ContextMenu採購.Name = "ContextMenuStrip1"
        Me.ContextMenu採購.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenu採購.ShowImageMargin = False
        resources.ApplyResources(Me.ContextMenu採購, "ContextMenu採購")
        '
        'conMenu物料請購單
        '
        Me.conMenu物料請購單.Name = "conMenu物料請購單"
        resources.ApplyResources(Me.conMenu物料請購單, "conMenu物料請購單")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'conMenu物料採購單
        '
        Me.conMenu物料採購單.Name = "conMenu物料採購單"
        resources.ApplyResources(Me.conMenu物料採購單, "conMenu物料採購單")
        '
        '紙張採購單ToolStripMenuItem
        '
        Me.紙張採購單ToolStripMenuItem.Name = "紙張採購單ToolStripMenuItem"
        resources.ApplyResources(Me.紙張採購單ToolStripMenuItem, "紙張採購單ToolStripMenuItem")
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        resources.ApplyResources(Me.ToolStripMenuItem9, "ToolStripMenuItem9")
        '
        '採購明細表ToolStripMenuItem
        '
        Me.採購明細表ToolStripMenuItem.Name = "採購明細表ToolStripMenuItem"
        resources.ApplyResources(Me.採購明細表ToolStripMenuItem, "採購明細表ToolStripMenuItem")
        '
        'ContMenu付款
        '
        Me.ContMenu付款.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu付款單, Me.Menu付款沖銷, Me.Menu付款反沖銷, Me.Menu已付未沖, Me.未付款明細表ToolStripMenuItem, Me.ToolStripMenuItem26})
        Me.ContMenu付款.Name = "ContextMenuStrip1"
        Me.ContMenu付款.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContMenu付款.ShowImageMargin = False
        resources.ApplyResources(Me.ContMenu付款, "ContMenu付款")
        '
        'Menu付款單
        '
        Me.Menu付款單.Name = "Menu付款單"
        resources.ApplyResources(Me.Menu付款單, "Menu付款單")
        '
        'Menu付款沖銷
        '
        Me.Menu付款沖銷.Name = "Menu付款沖銷"
        resources.ApplyResources(Me.Menu付款沖銷, "Menu付款沖銷")
        '
        'Menu付款反沖銷
        '
        Me.Menu付款反沖銷.Name = "Menu付款反沖銷"
        resources.ApplyResources(Me.Menu付款反沖銷, "Menu付款反沖銷")
        '
        'Menu已付未沖
        '
        Me.Menu已付未沖.Name = "Menu已付未沖"
        resources.ApplyResources(Me.Menu已付未沖, "Menu已付未沖")
        '
        '未付款明細表ToolStripMenuItem
        '
        Me.未付款明細表ToolStripMenuItem.Name = "未付款明細表ToolStripMenuItem"
        resources.ApplyResources(Me.未付款明細表ToolStripMenuItem, "未付款明細表ToolStripMenuItem")
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        resources.ApplyResources(Me.ToolStripMenuItem26, "ToolStripMenuItem26")
        '
        'ConMenu應收票據
        '
        Me.ConMenu應收票據.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenuItem應收票據, Me.tsMenuItem應收批次託收, Me.tsMenuItem支票託收簿, Me.應收票據兌現ToolStripMenuItem, Me.應收票據報表ToolStripMenuItem})
        Me.ConMenu應收票據.Name = "ContextMenuStrip1"
        Me.ConMenu應收票據.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu應收票據.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu應收票據, "ConMenu應收票據")
        '
        'tsMenuItem應收票據
        '
        Me.tsMenuItem應收票據.Name = "tsMenuItem應收票據"
        resources.ApplyResources(Me.tsMenuItem應收票據, "tsMenuItem應收票據")
        '
        'tsMenuItem應收批次託收
        '
        Me.tsMenuItem應收批次託收.Name = "tsMenuItem應收批次託收"
        resources.ApplyResources(Me.tsMenuItem應收批次託收, "tsMenuItem應收批次託收")
        '
        'tsMenuItem支票託收簿
        '
        Me.tsMenuItem支票託收簿.Name = "tsMenuItem支票託收簿"
        resources.ApplyResources(Me.tsMenuItem支票託收簿, "tsMenuItem支票託收簿")
        '
        '應收票據兌現ToolStripMenuItem
        '
        Me.應收票據兌現ToolStripMenuItem.Name = "應收票據兌現ToolStripMenuItem"
        resources.ApplyResources(Me.應收票據兌現ToolStripMenuItem, "應收票據兌現ToolStripMenuItem")
        '
        '應收票據報表ToolStripMenuItem
        '
        Me.應收票據報表ToolStripMenuItem.Name = "應收票據報表ToolStripMenuItem"
        resources.ApplyResources(Me.應收票據報表ToolStripMenuItem, "應收票據報表ToolStripMenuItem")
        '
        'ConMenu應付票據
        '
        Me.ConMenu應付票據.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenuItem應付票據管理, Me.tsMenuItem應付票據兌現, Me.tsMenuItem應付票據報表, Me.應付票據列印ToolStripMenuItem, Me.支票簽收回條ToolStripMenuItem})
        Me.ConMenu應付票據.Name = "ContextMenuStrip1"
        Me.ConMenu應付票據.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu應付票據.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu應付票據, "ConMenu應付票據")
        '
        'tsMenuItem應付票據管理
        '
        Me.tsMenuItem應付票據管理.Name = "tsMenuItem應付票據管理"
        resources.ApplyResources(Me.tsMenuItem應付票據管理, "tsMenuItem應付票據管理")
        '
        'tsMenuItem應付票據兌現
        '
        Me.tsMenuItem應付票據兌現.Name = "tsMenuItem應付票據兌現"
        resources.ApplyResources(Me.tsMenuItem應付票據兌現, "tsMenuItem應付票據兌現")
        '
        'tsMenuItem應付票據報表
        '
        Me.tsMenuItem應付票據報表.Name = "tsMenuItem應付票據報表"
        resources.ApplyResources(Me.tsMenuItem應付票據報表, "tsMenuItem應付票據報表")
        '
        '應付票據列印ToolStripMenuItem
        '
        Me.應付票據列印ToolStripMenuItem.Name = "應付票據列印ToolStripMenuItem"
        resources.ApplyResources(Me.應付票據列印ToolStripMenuItem, "應付票據列印ToolStripMenuItem")
        '
        '支票簽收回條ToolStripMenuItem
        '
        Me.支票簽收回條ToolStripMenuItem.Name = "支票簽收回條ToolStripMenuItem"
        resources.ApplyResources(Me.支票簽收回條ToolStripMenuItem, "支票簽收回條ToolStripMenuItem")
        '
        'ContMenu銀行資金
        '
        Me.ContMenu銀行資金.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenuItem銀行對帳, Me.tsMenuItem資金預估, Me.tspMenuItem轉帳明細表, Me.存提款ToolStripMenuItem, Me.轉帳ToolStripMenuItem})
        Me.ContMenu銀行資金.Name = "ContextMenuStrip1"
        Me.ContMenu銀行資金.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContMenu銀行資金.ShowImageMargin = False
        resources.ApplyResources(Me.ContMenu銀行資金, "ContMenu銀行資金")
        '
        'tsMenuItem銀行對帳
        '
        Me.tsMenuItem銀行對帳.Name = "tsMenuItem銀行對帳"
        resources.ApplyResources(Me.tsMenuItem銀行對帳, "tsMenuItem銀行對帳")
        '
        'tsMenuItem資金預估
        '
        Me.tsMenuItem資金預估.Name = "tsMenuItem資金預估"
        resources.ApplyResources(Me.tsMenuItem資金預估, "tsMenuItem資金預估")
        '
        'tspMenuItem轉帳明細表
        '
        Me.tspMenuItem轉帳明細表.Name = "tspMenuItem轉帳明細表"
        resources.ApplyResources(Me.tspMenuItem轉帳明細表, "tspMenuItem轉帳明細表")
        '
        '存提款ToolStripMenuItem
        '
        Me.存提款ToolStripMenuItem.Name = "存提款ToolStripMenuItem"
        resources.ApplyResources(Me.存提款ToolStripMenuItem, "存提款ToolStripMenuItem")
        '
        '轉帳ToolStripMenuItem
        '
        Me.轉帳ToolStripMenuItem.Name = "轉帳ToolStripMenuItem"
        resources.ApplyResources(Me.轉帳ToolStripMenuItem, "轉帳ToolStripMenuItem")
        '
        'ConttMenu財會報表
        '
        Me.ConttMenu財會報表.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenuItem日記帳, Me.tsMenuItem分類帳, Me.tsMenuItem試算表, Me.損益表ToolStripMenuItem, Me.資產負債表ToolStripMenuItem, Me.ToolStripMenuItem20})
        Me.ConttMenu財會報表.Name = "ContextMenuStrip1"
        Me.ConttMenu財會報表.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConttMenu財會報表.ShowImageMargin = False
        resources.ApplyResources(Me.ConttMenu財會報表, "ConttMenu財會報表")
        '
        'tsMenuItem日記帳
        '
        Me.tsMenuItem日記帳.Name = "tsMenuItem日記帳"
        resources.ApplyResources(Me.tsMenuItem日記帳, "tsMenuItem日記帳")
        '
        'tsMenuItem分類帳
        '
        Me.tsMenuItem分類帳.Name = "tsMenuItem分類帳"
        resources.ApplyResources(Me.tsMenuItem分類帳, "tsMenuItem分類帳")
        '
        'tsMenuItem試算表
        '
        Me.tsMenuItem試算表.Name = "tsMenuItem試算表"
        resources.ApplyResources(Me.tsMenuItem試算表, "tsMenuItem試算表")
        '
        '損益表ToolStripMenuItem
        '
        Me.損益表ToolStripMenuItem.Name = "損益表ToolStripMenuItem"
        resources.ApplyResources(Me.損益表ToolStripMenuItem, "損益表ToolStripMenuItem")
        '
        '資產負債表ToolStripMenuItem
        '
        Me.資產負債表ToolStripMenuItem.Name = "資產負債表ToolStripMenuItem"
        resources.ApplyResources(Me.資產負債表ToolStripMenuItem, "資產負債表ToolStripMenuItem")
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        resources.ApplyResources(Me.ToolStripMenuItem20, "ToolStripMenuItem20")
        '
        'ConMenu銷項發票
        '
        Me.ConMenu銷項發票.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenuItem銷項發票, Me.tsMenuItem銷項發票報表, Me.tsMenuItemz發票驗證, Me.tsMenuItem發票簿管理, Me.ToolStripMenuItem23, Me.ToolStripMenuItem17, Me.tsMenuItem銷貨折讓管理, Me.銷項折讓報表ToolStripMenuItem, Me.ToolStripMenuItem18, Me.油單發票列印設定ToolStripMenuItem, Me.發票列印設定ToolStripMenuItem})
        Me.ConMenu銷項發票.Name = "ContextMenuStrip1"
        Me.ConMenu銷項發票.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu銷項發票.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu銷項發票, "ConMenu銷項發票")
        '
        'tsMenuItem銷項發票
        '
        Me.tsMenuItem銷項發票.Name = "tsMenuItem銷項發票"
        resources.ApplyResources(Me.tsMenuItem銷項發票, "tsMenuItem銷項發票")
        '
        'tsMenuItem銷項發票報表
        '
        Me.tsMenuItem銷項發票報表.Name = "tsMenuItem銷項發票報表"
        resources.ApplyResources(Me.tsMenuItem銷項發票報表, "tsMenuItem銷項發票報表")
        '
        'tsMenuItemz發票驗證
        '
        Me.tsMenuItemz發票驗證.Name = "tsMenuItemz發票驗證"
        resources.ApplyResources(Me.tsMenuItemz發票驗證, "tsMenuItemz發票驗證")
        '
        'tsMenuItem發票簿管理
        '
        Me.tsMenuItem發票簿管理.Name = "tsMenuItem發票簿管理"
        resources.ApplyResources(Me.tsMenuItem發票簿管理, "tsMenuItem發票簿管理")
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        resources.ApplyResources(Me.ToolStripMenuItem23, "ToolStripMenuItem23")
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        resources.ApplyResources(Me.ToolStripMenuItem17, "ToolStripMenuItem17")
        '
        'tsMenuItem銷貨折讓管理
        '
        Me.tsMenuItem銷貨折讓管理.Name = "tsMenuItem銷貨折讓管理"
        resources.ApplyResources(Me.tsMenuItem銷貨折讓管理, "tsMenuItem銷貨折讓管理")
        '
        '銷項折讓報表ToolStripMenuItem
        '
        Me.銷項折讓報表ToolStripMenuItem.Name = "銷項折讓報表ToolStripMenuItem"
        resources.ApplyResources(Me.銷項折讓報表ToolStripMenuItem, "銷項折讓報表ToolStripMenuItem")
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        resources.ApplyResources(Me.ToolStripMenuItem18, "ToolStripMenuItem18")
        '
        '油單發票列印設定ToolStripMenuItem
        '
        Me.油單發票列印設定ToolStripMenuItem.Name = "油單發票列印設定ToolStripMenuItem"
        resources.ApplyResources(Me.油單發票列印設定ToolStripMenuItem, "油單發票列印設定ToolStripMenuItem")
        '
        '發票列印設定ToolStripMenuItem
        '
        Me.發票列印設定ToolStripMenuItem.Name = "發票列印設定ToolStripMenuItem"
        resources.ApplyResources(Me.發票列印設定ToolStripMenuItem, "發票列印設定ToolStripMenuItem")
        '
        'ConMenu進項發票
        '
        Me.ConMenu進項發票.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenuItem進項發票, Me.進項發票報表ToolStripMenuItem, Me.ToolStripMenuItem30, Me.tsMenuItem進項折讓管理, Me.進項折讓報表ToolStripMenuItem})
        Me.ConMenu進項發票.Name = "ContextMenuStrip1"
        Me.ConMenu進項發票.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu進項發票.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu進項發票, "ConMenu進項發票")
        '
        'tsMenuItem進項發票
        '
        Me.tsMenuItem進項發票.Name = "tsMenuItem進項發票"
        resources.ApplyResources(Me.tsMenuItem進項發票, "tsMenuItem進項發票")
        '
        '進項發票報表ToolStripMenuItem
        '
        Me.進項發票報表ToolStripMenuItem.Name = "進項發票報表ToolStripMenuItem"
        resources.ApplyResources(Me.進項發票報表ToolStripMenuItem, "進項發票報表ToolStripMenuItem")
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        resources.ApplyResources(Me.ToolStripMenuItem30, "ToolStripMenuItem30")
        '
        'tsMenuItem進項折讓管理
        '
        Me.tsMenuItem進項折讓管理.Name = "tsMenuItem進項折讓管理"
        resources.ApplyResources(Me.tsMenuItem進項折讓管理, "tsMenuItem進項折讓管理")
        '
        '進項折讓報表ToolStripMenuItem
        '
        Me.進項折讓報表ToolStripMenuItem.Name = "進項折讓報表ToolStripMenuItem"
        resources.ApplyResources(Me.進項折讓報表ToolStripMenuItem, "進項折讓報表ToolStripMenuItem")
        '
        'ConMenu選項設定
        '
        Me.ConMenu選項設定.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenu系統選項設定, Me.tsMenu個人偏好設定, Me.自動通知設定ToolStripMenuItem, Me.tsMenu清單設定, Me.公用路徑設定ToolStripMenuItem, Me.SQL連線設定ToolStripMenuItem, Me.公司資料設定ToolStripMenuItem, Me.報表文件編碼設定ToolStripMenuItem, Me.ToolStripMenuItem11, Me.語系ToolStripMenuItem1})
        Me.ConMenu選項設定.Name = "ContextMenuStrip1"
        Me.ConMenu選項設定.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu選項設定.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu選項設定, "ConMenu選項設定")
        '
        'tsMenu系統選項設定
        '
        Me.tsMenu系統選項設定.Name = "tsMenu系統選項設定"
        resources.ApplyResources(Me.tsMenu系統選項設定, "tsMenu系統選項設定")
        '
        'tsMenu個人偏好設定
        '
        Me.tsMenu個人偏好設定.Name = "tsMenu個人偏好設定"
        resources.ApplyResources(Me.tsMenu個人偏好設定, "tsMenu個人偏好設定")
        '
        '自動通知設定ToolStripMenuItem
        '
        Me.自動通知設定ToolStripMenuItem.Name = "自動通知設定ToolStripMenuItem"
        resources.ApplyResources(Me.自動通知設定ToolStripMenuItem, "自動通知設定ToolStripMenuItem")
        '
        'tsMenu清單設定
        '
        Me.tsMenu清單設定.Name = "tsMenu清單設定"
        resources.ApplyResources(Me.tsMenu清單設定, "tsMenu清單設定")
        '
        '公用路徑設定ToolStripMenuItem
        '
        Me.公用路徑設定ToolStripMenuItem.Name = "公用路徑設定ToolStripMenuItem"
        resources.ApplyResources(Me.公用路徑設定ToolStripMenuItem, "公用路徑設定ToolStripMenuItem")
        '
        'SQL連線設定ToolStripMenuItem
        '
        Me.SQL連線設定ToolStripMenuItem.Name = "SQL連線設定ToolStripMenuItem"
        resources.ApplyResources(Me.SQL連線設定ToolStripMenuItem, "SQL連線設定ToolStripMenuItem")
        '
        '公司資料設定ToolStripMenuItem
        '
        Me.公司資料設定ToolStripMenuItem.Name = "公司資料設定ToolStripMenuItem"
        resources.ApplyResources(Me.公司資料設定ToolStripMenuItem, "公司資料設定ToolStripMenuItem")
        '
        '報表文件編碼設定ToolStripMenuItem
        '
        Me.報表文件編碼設定ToolStripMenuItem.Name = "報表文件編碼設定ToolStripMenuItem"
        resources.ApplyResources(Me.報表文件編碼設定ToolStripMenuItem, "報表文件編碼設定ToolStripMenuItem")
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        resources.ApplyResources(Me.ToolStripMenuItem11, "ToolStripMenuItem11")
        '
        '語系ToolStripMenuItem1
        '
        Me.語系ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.自動選擇ToolStripMenuItem, Me.正體中文ToolStripMenuItem, Me.簡體中文ToolStripMenuItem})
        Me.語系ToolStripMenuItem1.Name = "語系ToolStripMenuItem1"
        resources.ApplyResources(Me.語系ToolStripMenuItem1, "語系ToolStripMenuItem1")
        '
        '自動選擇ToolStripMenuItem
        '
        Me.自動選擇ToolStripMenuItem.Checked = True
        Me.自動選擇ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.自動選擇ToolStripMenuItem.Name = "自動選擇ToolStripMenuItem"
        resources.ApplyResources(Me.自動選擇ToolStripMenuItem, "自動選擇ToolStripMenuItem")
        '
        '正體中文ToolStripMenuItem
        '
        Me.正體中文ToolStripMenuItem.Name = "正體中文ToolStripMenuItem"
        resources.ApplyResources(Me.正體中文ToolStripMenuItem, "正體中文ToolStripMenuItem")
        '
        '簡體中文ToolStripMenuItem
        '
        Me.簡體中文ToolStripMenuItem.Name = "簡體中文ToolStripMenuItem"
        resources.ApplyResources(Me.簡體中文ToolStripMenuItem, "簡體中文ToolStripMenuItem")
        '
        'ConMenu工具
        '
        Me.ConMenu工具.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenu單位換算, Me.tsMenu箱數計算, Me.密碼變更ToolStripMenuItem, Me.外部資料匯入ToolStripMenuItem, Me.印表機設定ToolStripMenuItem, Me.ToolStripMenuItem54, Me.資料備份ToolStripMenuItem, Me.資訊看板ToolStripMenuItem, Me.條碼掃描工具ToolStripMenuItem, Me.標籤列印ToolStripMenuItem, Me.保護模式ToolStripMenuItem, Me.變更密碼ToolStripMenuItem, Me.總監督工具ToolStripMenuItem, Me.客戶批次轉換ToolStripMenuItem, Me.ToolStripMenuItem22})
        Me.ConMenu工具.Name = "ContextMenuStrip1"
        Me.ConMenu工具.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu工具.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu工具, "ConMenu工具")
        '
        'tsMenu單位換算
        '
        Me.tsMenu單位換算.Name = "tsMenu單位換算"
        resources.ApplyResources(Me.tsMenu單位換算, "tsMenu單位換算")
        '
        'tsMenu箱數計算
        '
        Me.tsMenu箱數計算.Name = "tsMenu箱數計算"
        resources.ApplyResources(Me.tsMenu箱數計算, "tsMenu箱數計算")
        '
        '密碼變更ToolStripMenuItem
        '
        Me.密碼變更ToolStripMenuItem.Name = "密碼變更ToolStripMenuItem"
        resources.ApplyResources(Me.密碼變更ToolStripMenuItem, "密碼變更ToolStripMenuItem")
        '
        '外部資料匯入ToolStripMenuItem
        '
        Me.外部資料匯入ToolStripMenuItem.Name = "外部資料匯入ToolStripMenuItem"
        resources.ApplyResources(Me.外部資料匯入ToolStripMenuItem, "外部資料匯入ToolStripMenuItem")
        '
        '印表機設定ToolStripMenuItem
        '
        Me.印表機設定ToolStripMenuItem.Name = "印表機設定ToolStripMenuItem"
        resources.ApplyResources(Me.印表機設定ToolStripMenuItem, "印表機設定ToolStripMenuItem")
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        resources.ApplyResources(Me.ToolStripMenuItem54, "ToolStripMenuItem54")
        '
        '資料備份ToolStripMenuItem
        '
        Me.資料備份ToolStripMenuItem.Name = "資料備份ToolStripMenuItem"
        resources.ApplyResources(Me.資料備份ToolStripMenuItem, "資料備份ToolStripMenuItem")
        '
        '資訊看板ToolStripMenuItem
        '
        Me.資訊看板ToolStripMenuItem.Name = "資訊看板ToolStripMenuItem"
        resources.ApplyResources(Me.資訊看板ToolStripMenuItem, "資訊看板ToolStripMenuItem")
        '
        '條碼掃描工具ToolStripMenuItem
        '
        Me.條碼掃描工具ToolStripMenuItem.Name = "條碼掃描工具ToolStripMenuItem"
        resources.ApplyResources(Me.條碼掃描工具ToolStripMenuItem, "條碼掃描工具ToolStripMenuItem")
        '
        '標籤列印ToolStripMenuItem
        '
        Me.標籤列印ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.外部標籤列印ToolStripMenuItem, Me.自訂標籤列印ToolStripMenuItem})
        Me.標籤列印ToolStripMenuItem.Name = "標籤列印ToolStripMenuItem"
        resources.ApplyResources(Me.標籤列印ToolStripMenuItem, "標籤列印ToolStripMenuItem")
        '
        '外部標籤列印ToolStripMenuItem
        '
        Me.外部標籤列印ToolStripMenuItem.Name = "外部標籤列印ToolStripMenuItem"
        resources.ApplyResources(Me.外部標籤列印ToolStripMenuItem, "外部標籤列印ToolStripMenuItem")
        '
        '自訂標籤列印ToolStripMenuItem
        '
        Me.自訂標籤列印ToolStripMenuItem.Name = "自訂標籤列印ToolStripMenuItem"
        resources.ApplyResources(Me.自訂標籤列印ToolStripMenuItem, "自訂標籤列印ToolStripMenuItem")
        '
        '保護模式ToolStripMenuItem
        '
        Me.保護模式ToolStripMenuItem.Name = "保護模式ToolStripMenuItem"
        resources.ApplyResources(Me.保護模式ToolStripMenuItem, "保護模式ToolStripMenuItem")
        '
        '變更密碼ToolStripMenuItem
        '
        Me.變更密碼ToolStripMenuItem.Name = "變更密碼ToolStripMenuItem"
        resources.ApplyResources(Me.變更密碼ToolStripMenuItem, "變更密碼ToolStripMenuItem")
        '
        '總監督工具ToolStripMenuItem
        '
        Me.總監督工具ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.資料庫轉入ToolStripMenuItem, Me.ToolStripMenuItem15})
        Me.總監督工具ToolStripMenuItem.Name = "總監督工具ToolStripMenuItem"
        resources.ApplyResources(Me.總監督工具ToolStripMenuItem, "總監督工具ToolStripMenuItem")
        '
        '資料庫轉入ToolStripMenuItem
        '
        Me.資料庫轉入ToolStripMenuItem.Name = "資料庫轉入ToolStripMenuItem"
        resources.ApplyResources(Me.資料庫轉入ToolStripMenuItem, "資料庫轉入ToolStripMenuItem")
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        resources.ApplyResources(Me.ToolStripMenuItem15, "ToolStripMenuItem15")
        '
        '客戶批次轉換ToolStripMenuItem
        '
        Me.客戶批次轉換ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.工程師工具ToolStripMenuItem})
        Me.客戶批次轉換ToolStripMenuItem.Name = "客戶批次轉換ToolStripMenuItem"
        resources.ApplyResources(Me.客戶批次轉換ToolStripMenuItem, "客戶批次轉換ToolStripMenuItem")
        '
        '工程師工具ToolStripMenuItem
        '
        Me.工程師工具ToolStripMenuItem.Name = "工程師工具ToolStripMenuItem"
        resources.ApplyResources(Me.工程師工具ToolStripMenuItem, "工程師工具ToolStripMenuItem")
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        resources.ApplyResources(Me.ToolStripMenuItem22, "ToolStripMenuItem22")
        '
        'ConMenu報表
        '
        Me.ConMenu報表.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.每日新印件ToolStripMenuItem, Me.完工日報表ToolStripMenuItem, Me.銷貨日報表ToolStripMenuItem, Me.設計日報表ToolStripMenuItem, Me.ToolStripMenuItem13, Me.tsMenu廠客戶報表, Me.客戶郵寄標籤ToolStripMenuItem, Me.廠商郵寄標籤ToolStripMenuItem, Me.ToolStripMenuItem14, Me.工作報表ToolStripMenuItem, Me.營業報表ToolStripMenuItem, Me.異常管理報表ToolStripMenuItem, Me.銷貨嘜頭標籤ToolStripMenuItem})
        Me.ConMenu報表.Name = "ContextMenuStrip1"
        Me.ConMenu報表.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu報表.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu報表, "ConMenu報表")
        '
        '每日新印件ToolStripMenuItem
        '
        Me.每日新印件ToolStripMenuItem.Name = "每日新印件ToolStripMenuItem"
        resources.ApplyResources(Me.每日新印件ToolStripMenuItem, "每日新印件ToolStripMenuItem")
        '
        '完工日報表ToolStripMenuItem
        '
        Me.完工日報表ToolStripMenuItem.Name = "完工日報表ToolStripMenuItem"
        resources.ApplyResources(Me.完工日報表ToolStripMenuItem, "完工日報表ToolStripMenuItem")
        '
        '銷貨日報表ToolStripMenuItem
        '
        Me.銷貨日報表ToolStripMenuItem.Name = "銷貨日報表ToolStripMenuItem"
        resources.ApplyResources(Me.銷貨日報表ToolStripMenuItem, "銷貨日報表ToolStripMenuItem")
        '
        '設計日報表ToolStripMenuItem
        '
        Me.設計日報表ToolStripMenuItem.Name = "設計日報表ToolStripMenuItem"
        resources.ApplyResources(Me.設計日報表ToolStripMenuItem, "設計日報表ToolStripMenuItem")
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        resources.ApplyResources(Me.ToolStripMenuItem13, "ToolStripMenuItem13")
        '
        'tsMenu廠客戶報表
        '
        Me.tsMenu廠客戶報表.Name = "tsMenu廠客戶報表"
        resources.ApplyResources(Me.tsMenu廠客戶報表, "tsMenu廠客戶報表")
        '
        '客戶郵寄標籤ToolStripMenuItem
        '
        Me.客戶郵寄標籤ToolStripMenuItem.Name = "客戶郵寄標籤ToolStripMenuItem"
        resources.ApplyResources(Me.客戶郵寄標籤ToolStripMenuItem, "客戶郵寄標籤ToolStripMenuItem")
        '
        '廠商郵寄標籤ToolStripMenuItem
        '
        Me.廠商郵寄標籤ToolStripMenuItem.Name = "廠商郵寄標籤ToolStripMenuItem"
        resources.ApplyResources(Me.廠商郵寄標籤ToolStripMenuItem, "廠商郵寄標籤ToolStripMenuItem")
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        resources.ApplyResources(Me.ToolStripMenuItem14, "ToolStripMenuItem14")
        '
        '工作報表ToolStripMenuItem
        '
        Me.工作報表ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設計管理報表ToolStripMenuItem1, Me.印件刀模清單ToolStripMenuItem1, Me.工單訂單報表ToolStripMenuItem1, Me.訂單管理報表ToolStripMenuItem1, Me.銷貨明細表ToolStripMenuItem1, Me.進貨明細表ToolStripMenuItem1})
        Me.工作報表ToolStripMenuItem.Name = "工作報表ToolStripMenuItem"
        resources.ApplyResources(Me.工作報表ToolStripMenuItem, "工作報表ToolStripMenuItem")
        '
        '設計管理報表ToolStripMenuItem1
        '
        Me.設計管理報表ToolStripMenuItem1.Name = "設計管理報表ToolStripMenuItem1"
        resources.ApplyResources(Me.設計管理報表ToolStripMenuItem1, "設計管理報表ToolStripMenuItem1")
        '
        '印件刀模清單ToolStripMenuItem1
        '
        Me.印件刀模清單ToolStripMenuItem1.Name = "印件刀模清單ToolStripMenuItem1"
        resources.ApplyResources(Me.印件刀模清單ToolStripMenuItem1, "印件刀模清單ToolStripMenuItem1")
        '
        '工單訂單報表ToolStripMenuItem1
        '
        Me.工單訂單報表ToolStripMenuItem1.Name = "工單訂單報表ToolStripMenuItem1"
        resources.ApplyResources(Me.工單訂單報表ToolStripMenuItem1, "工單訂單報表ToolStripMenuItem1")
        '
        '訂單管理報表ToolStripMenuItem1
        '
        Me.訂單管理報表ToolStripMenuItem1.Name = "訂單管理報表ToolStripMenuItem1"
        resources.ApplyResources(Me.訂單管理報表ToolStripMenuItem1, "訂單管理報表ToolStripMenuItem1")
        '
        '銷貨明細表ToolStripMenuItem1
        '
        Me.銷貨明細表ToolStripMenuItem1.Name = "銷貨明細表ToolStripMenuItem1"
        resources.ApplyResources(Me.銷貨明細表ToolStripMenuItem1, "銷貨明細表ToolStripMenuItem1")
        '
        '進貨明細表ToolStripMenuItem1
        '
        Me.進貨明細表ToolStripMenuItem1.Name = "進貨明細表ToolStripMenuItem1"
        resources.ApplyResources(Me.進貨明細表ToolStripMenuItem1, "進貨明細表ToolStripMenuItem1")
        '
        '營業報表ToolStripMenuItem
        '
        Me.營業報表ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.公司營業額統計ToolStripMenuItem, Me.業績成本分析表ToolStripMenuItem, Me.印件分析統計圖ToolStripMenuItem, Me.業務營業統計圖ToolStripMenuItem, Me.業務業績比較圖ToolStripMenuItem, Me.客戶業績排名表ToolStripMenuItem, Me.廠商業績排名表ToolStripMenuItem, Me.工單成本分析表ToolStripMenuItem})
        Me.營業報表ToolStripMenuItem.Name = "營業報表ToolStripMenuItem"
        resources.ApplyResources(Me.營業報表ToolStripMenuItem, "營業報表ToolStripMenuItem")
        '
        '公司營業額統計ToolStripMenuItem
        '
        Me.公司營業額統計ToolStripMenuItem.Name = "公司營業額統計ToolStripMenuItem"
        resources.ApplyResources(Me.公司營業額統計ToolStripMenuItem, "公司營業額統計ToolStripMenuItem")
        '
        '業績成本分析表ToolStripMenuItem
        '
        Me.業績成本分析表ToolStripMenuItem.Name = "業績成本分析表ToolStripMenuItem"
        resources.ApplyResources(Me.業績成本分析表ToolStripMenuItem, "業績成本分析表ToolStripMenuItem")
        '
        '印件分析統計圖ToolStripMenuItem
        '
        Me.印件分析統計圖ToolStripMenuItem.Name = "印件分析統計圖ToolStripMenuItem"
        resources.ApplyResources(Me.印件分析統計圖ToolStripMenuItem, "印件分析統計圖ToolStripMenuItem")
        '
        '業務營業統計圖ToolStripMenuItem
        '
        Me.業務營業統計圖ToolStripMenuItem.Name = "業務營業統計圖ToolStripMenuItem"
        resources.ApplyResources(Me.業務營業統計圖ToolStripMenuItem, "業務營業統計圖ToolStripMenuItem")
        '
        '業務業績比較圖ToolStripMenuItem
        '
        Me.業務業績比較圖ToolStripMenuItem.Name = "業務業績比較圖ToolStripMenuItem"
        resources.ApplyResources(Me.業務業績比較圖ToolStripMenuItem, "業務業績比較圖ToolStripMenuItem")
        '
        '客戶業績排名表ToolStripMenuItem
        '
        Me.客戶業績排名表ToolStripMenuItem.Name = "客戶業績排名表ToolStripMenuItem"
        resources.ApplyResources(Me.客戶業績排名表ToolStripMenuItem, "客戶業績排名表ToolStripMenuItem")
        '
        '廠商業績排名表ToolStripMenuItem
        '
        Me.廠商業績排名表ToolStripMenuItem.Name = "廠商業績排名表ToolStripMenuItem"
        resources.ApplyResources(Me.廠商業績排名表ToolStripMenuItem, "廠商業績排名表ToolStripMenuItem")
        '
        '工單成本分析表ToolStripMenuItem
        '
        Me.工單成本分析表ToolStripMenuItem.Name = "工單成本分析表ToolStripMenuItem"
        resources.ApplyResources(Me.工單成本分析表ToolStripMenuItem, "工單成本分析表ToolStripMenuItem")
        '
        '異常管理報表ToolStripMenuItem
        '
        Me.異常管理報表ToolStripMenuItem.Name = "異常管理報表ToolStripMenuItem"
        resources.ApplyResources(Me.異常管理報表ToolStripMenuItem, "異常管理報表ToolStripMenuItem")
        '
        '銷貨嘜頭標籤ToolStripMenuItem
        '
        Me.銷貨嘜頭標籤ToolStripMenuItem.Name = "銷貨嘜頭標籤ToolStripMenuItem"
        resources.ApplyResources(Me.銷貨嘜頭標籤ToolStripMenuItem, "銷貨嘜頭標籤ToolStripMenuItem")
        '
        'ConMenu會計基資
        '
        Me.ConMenu會計基資.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenuItem銀行代碼設定, Me.tsMenuItem往來帳戶設定, Me.tsMenuItem會計科目設定, Me.tsMenuItem系統對應科目, Me.ToolStripMenuItem16, Me.開帳作業ToolStripMenuItem, Me.開帳期初設定ToolStripMenuItem})
        Me.ConMenu會計基資.Name = "ContextMenuStrip1"
        Me.ConMenu會計基資.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu會計基資.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu會計基資, "ConMenu會計基資")
        '
        'tsMenuItem銀行代碼設定
        '
        Me.tsMenuItem銀行代碼設定.Name = "tsMenuItem銀行代碼設定"
        resources.ApplyResources(Me.tsMenuItem銀行代碼設定, "tsMenuItem銀行代碼設定")
        '
        'tsMenuItem往來帳戶設定
        '
        Me.tsMenuItem往來帳戶設定.Name = "tsMenuItem往來帳戶設定"
        resources.ApplyResources(Me.tsMenuItem往來帳戶設定, "tsMenuItem往來帳戶設定")
        '
        'tsMenuItem會計科目設定
        '
        Me.tsMenuItem會計科目設定.Name = "tsMenuItem會計科目設定"
        resources.ApplyResources(Me.tsMenuItem會計科目設定, "tsMenuItem會計科目設定")
        '
        'tsMenuItem系統對應科目
        '
        Me.tsMenuItem系統對應科目.Name = "tsMenuItem系統對應科目"
        resources.ApplyResources(Me.tsMenuItem系統對應科目, "tsMenuItem系統對應科目")
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        resources.ApplyResources(Me.ToolStripMenuItem16, "ToolStripMenuItem16")
        '
        '開帳作業ToolStripMenuItem
        '
        Me.開帳作業ToolStripMenuItem.Name = "開帳作業ToolStripMenuItem"
        resources.ApplyResources(Me.開帳作業ToolStripMenuItem, "開帳作業ToolStripMenuItem")
        '
        '開帳期初設定ToolStripMenuItem
        '
        Me.開帳期初設定ToolStripMenuItem.Name = "開帳期初設定ToolStripMenuItem"
        resources.ApplyResources(Me.開帳期初設定ToolStripMenuItem, "開帳期初設定ToolStripMenuItem")
        '
        'ConMenu產品
        '
        Me.ConMenu產品.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenu產品基資, Me.tsMenu產品庫存管理, Me.tsMenu產品盤點調整, Me.tsMenu產品管理報表})
        Me.ConMenu產品.Name = "ContextMenuStrip1"
        Me.ConMenu產品.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu產品.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu產品, "ConMenu產品")
        '
        'tsMenu產品基資
        '
        Me.tsMenu產品基資.Name = "tsMenu產品基資"
        resources.ApplyResources(Me.tsMenu產品基資, "tsMenu產品基資")
        '
        'tsMenu產品庫存管理
        '
        Me.tsMenu產品庫存管理.Name = "tsMenu產品庫存管理"
        resources.ApplyResources(Me.tsMenu產品庫存管理, "tsMenu產品庫存管理")
        '
        'tsMenu產品盤點調整
        '
        Me.tsMenu產品盤點調整.Name = "tsMenu產品盤點調整"
        resources.ApplyResources(Me.tsMenu產品盤點調整, "tsMenu產品盤點調整")
        '
        'tsMenu產品管理報表
        '
        Me.tsMenu產品管理報表.Name = "tsMenu產品管理報表"
        resources.ApplyResources(Me.tsMenu產品管理報表, "tsMenu產品管理報表")
        '
        'ConMen物料
        '
        Me.ConMen物料.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenu物料基本資料, Me.tsMenu物料庫存, Me.tsMenu物料盤點調整, Me.tsMenu物料管理報表})
        Me.ConMen物料.Name = "ContextMenuStrip1"
        Me.ConMen物料.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMen物料.ShowImageMargin = False
        resources.ApplyResources(Me.ConMen物料, "ConMen物料")
        '
        'tsMenu物料基本資料
        '
        Me.tsMenu物料基本資料.Name = "tsMenu物料基本資料"
        resources.ApplyResources(Me.tsMenu物料基本資料, "tsMenu物料基本資料")
        '
        'tsMenu物料庫存
        '
        Me.tsMenu物料庫存.Name = "tsMenu物料庫存"
        resources.ApplyResources(Me.tsMenu物料庫存, "tsMenu物料庫存")
        '
        'tsMenu物料盤點調整
        '
        Me.tsMenu物料盤點調整.Name = "tsMenu物料盤點調整"
        resources.ApplyResources(Me.tsMenu物料盤點調整, "tsMenu物料盤點調整")
        '
        'tsMenu物料管理報表
        '
        Me.tsMenu物料管理報表.Name = "tsMenu物料管理報表"
        resources.ApplyResources(Me.tsMenu物料管理報表, "tsMenu物料管理報表")
        '
        'ConMenu成本管理
        '
        Me.ConMenu成本管理.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenu成本管理, Me.tsMenu匯出到Excel, Me.tsMenu從Excel匯入})
        Me.ConMenu成本管理.Name = "ContextMenuStrip1"
        Me.ConMenu成本管理.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu成本管理.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu成本管理, "ConMenu成本管理")
        '
        'tsMenu成本管理
        '
        Me.tsMenu成本管理.Name = "tsMenu成本管理"
        resources.ApplyResources(Me.tsMenu成本管理, "tsMenu成本管理")
        '
        'tsMenu匯出到Excel
        '
        Me.tsMenu匯出到Excel.Name = "tsMenu匯出到Excel"
        resources.ApplyResources(Me.tsMenu匯出到Excel, "tsMenu匯出到Excel")
        '
        'tsMenu從Excel匯入
        '
        Me.tsMenu從Excel匯入.Name = "tsMenu從Excel匯入"
        resources.ApplyResources(Me.tsMenu從Excel匯入, "tsMenu從Excel匯入")
        '
        'ConMenu基資
        '
        Me.ConMenu基資.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenu倉庫設定, Me.ToolStripMenuItem21, Me.常用紙張尺寸設定ToolStripMenuItem})
        Me.ConMenu基資.Name = "ContextMenuStrip1"
        Me.ConMenu基資.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu基資.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu基資, "ConMenu基資")
        '
        'tsMenu倉庫設定
        '
        Me.tsMenu倉庫設定.Name = "tsMenu倉庫設定"
        resources.ApplyResources(Me.tsMenu倉庫設定, "tsMenu倉庫設定")
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        resources.ApplyResources(Me.ToolStripMenuItem21, "ToolStripMenuItem21")
        '
        '常用紙張尺寸設定ToolStripMenuItem
        '
        Me.常用紙張尺寸設定ToolStripMenuItem.Name = "常用紙張尺寸設定ToolStripMenuItem"
        resources.ApplyResources(Me.常用紙張尺寸設定ToolStripMenuItem, "常用紙張尺寸設定ToolStripMenuItem")
        '
        'ConMenu薪資管理
        '
        Me.ConMenu薪資管理.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMenu薪資管理, Me.tsMenuItem薪資名稱設定, Me.tsMenuItem薪資管理報表, Me.薪資轉帳ToolStripMenuItem})
        Me.ConMenu薪資管理.Name = "ContextMenuStrip1"
        Me.ConMenu薪資管理.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ConMenu薪資管理.ShowImageMargin = False
        resources.ApplyResources(Me.ConMenu薪資管理, "ConMenu薪資管理")
        '
        'tsMenu薪資管理
        '
        Me.tsMenu薪資管理.Name = "tsMenu薪資管理"
        resources.ApplyResources(Me.tsMenu薪資管理, "tsMenu薪資管理")
        '
        'tsMenuItem薪資名稱設定
        '
        Me.tsMenuItem薪資名稱設定.Name = "tsMenuItem薪資名稱設定"
        resources.ApplyResources(Me.tsMenuItem薪資名稱設定, "tsMenuItem薪資名稱設定")
        '
        'tsMenuItem薪資管理報表
        '
        Me.tsMenuItem薪資管理報表.Name = "tsMenuItem薪資管理報表"
        resources.ApplyResources(Me.tsMenuItem薪資管理報表, "tsMenuItem薪資管理報表")
        '
        '薪資轉帳ToolStripMenuItem
        '
        Me.薪資轉帳ToolStripMenuItem.Name = "薪資轉帳ToolStripMenuItem"
        resources.ApplyResources(Me.薪資轉帳ToolStripMenuItem, "薪資轉帳ToolStripMenuItem")
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'picTitlePictue
        '
        resources.ApplyResources(Me.picTitlePictue, "picTitlePictue")
        Me.picTitlePictue.Name = "picTitlePictue"
        Me.picTitlePictue.TabStop = False
        '
        'ContMenu對帳
        '
        Me.ContMenu對帳.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5})
        Me.ContMenu對帳.Name = "ContextMenuStrip1"
        Me.ContMenu對帳.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContMenu對帳.ShowImageMargin = False
        resources.ApplyResources(Me.ContMenu對帳, "ContMenu對帳")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'ConMenu獎金管理
        '
        Me.ConMenu獎金管理.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29})
        Me.ConMenu獎金管理.Name = "ContextMenu獎金管理"
        resources.ApplyResources(Me.ConMenu獎金管理, "ConMenu獎金管理")
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        resources.ApplyResources(Me.ToolStripMenuItem27, "ToolStripMenuItem27")
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        resources.ApplyResources(Me.ToolStripMenuItem28, "ToolStripMenuItem28")
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        resources.ApplyResources(Me.ToolStripMenuItem29, "ToolStripMenuItem29")
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'F000_IconMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.picTitlePictue)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ToolStrip4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "F000_IconMain"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ContextMenu即時通訊.ResumeLayout(False)
        Me.ContMenu收款.ResumeLayout(False)
        Me.ContextMenu採購.ResumeLayout(False)
        Me.ContMenu付款.ResumeLayout(False)
        Me.ConMenu應收票據.ResumeLayout(False)
        Me.ConMenu應付票據.ResumeLayout(False)
        Me.ContMenu銀行資金.ResumeLayout(False)
        Me.ConttMenu財會報表.ResumeLayout(False)
        Me.ConMenu銷項發票.ResumeLayout(False)
        Me.ConMenu進項發票.ResumeLayout(False)
        Me.ConMenu選項設定.ResumeLayout(False)
        Me.ConMenu工具.ResumeLayout(False)
        Me.ConMenu報表.ResumeLayout(False)
        Me.ConMenu會計基資.ResumeLayout(False)
        Me.ConMenu產品.ResumeLayout(False)
        Me.ConMen物料.ResumeLayout(False)
        Me.ConMenu成本管理.ResumeLayout(False)
        Me.ConMenu基資.ResumeLayout(False)
        Me.ConMenu薪資管理.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTitlePictue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContMenu對帳.ResumeLayout(False)
        Me.ConMenu獎金管理.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
