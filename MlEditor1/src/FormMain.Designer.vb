<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DockPanelSkin1 As WeifenLuo.WinFormsUI.Docking.DockPanelSkin = New WeifenLuo.WinFormsUI.Docking.DockPanelSkin()
        Dim AutoHideStripSkin1 As WeifenLuo.WinFormsUI.Docking.AutoHideStripSkin = New WeifenLuo.WinFormsUI.Docking.AutoHideStripSkin()
        Dim DockPanelGradient1 As WeifenLuo.WinFormsUI.Docking.DockPanelGradient = New WeifenLuo.WinFormsUI.Docking.DockPanelGradient()
        Dim TabGradient1 As WeifenLuo.WinFormsUI.Docking.TabGradient = New WeifenLuo.WinFormsUI.Docking.TabGradient()
        Dim DockPaneStripSkin1 As WeifenLuo.WinFormsUI.Docking.DockPaneStripSkin = New WeifenLuo.WinFormsUI.Docking.DockPaneStripSkin()
        Dim DockPaneStripGradient1 As WeifenLuo.WinFormsUI.Docking.DockPaneStripGradient = New WeifenLuo.WinFormsUI.Docking.DockPaneStripGradient()
        Dim TabGradient2 As WeifenLuo.WinFormsUI.Docking.TabGradient = New WeifenLuo.WinFormsUI.Docking.TabGradient()
        Dim DockPanelGradient2 As WeifenLuo.WinFormsUI.Docking.DockPanelGradient = New WeifenLuo.WinFormsUI.Docking.DockPanelGradient()
        Dim TabGradient3 As WeifenLuo.WinFormsUI.Docking.TabGradient = New WeifenLuo.WinFormsUI.Docking.TabGradient()
        Dim DockPaneStripToolWindowGradient1 As WeifenLuo.WinFormsUI.Docking.DockPaneStripToolWindowGradient = New WeifenLuo.WinFormsUI.Docking.DockPaneStripToolWindowGradient()
        Dim TabGradient4 As WeifenLuo.WinFormsUI.Docking.TabGradient = New WeifenLuo.WinFormsUI.Docking.TabGradient()
        Dim TabGradient5 As WeifenLuo.WinFormsUI.Docking.TabGradient = New WeifenLuo.WinFormsUI.Docking.TabGradient()
        Dim DockPanelGradient3 As WeifenLuo.WinFormsUI.Docking.DockPanelGradient = New WeifenLuo.WinFormsUI.Docking.DockPanelGradient()
        Dim TabGradient6 As WeifenLuo.WinFormsUI.Docking.TabGradient = New WeifenLuo.WinFormsUI.Docking.TabGradient()
        Dim TabGradient7 As WeifenLuo.WinFormsUI.Docking.TabGradient = New WeifenLuo.WinFormsUI.Docking.TabGradient()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.DockPanel1 = New WeifenLuo.WinFormsUI.Docking.DockPanel()
        Me.TimerMain = New System.Windows.Forms.Timer(Me.components)
        Me.oFD1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStripPanel_FormMain = New System.Windows.Forms.ToolStripPanel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規作成NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くO9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.上書き保存S9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.名前をつけて保存AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.元に戻すUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.やり直しRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コピーCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.貼り付けPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.検索FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.置換RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.コードテストEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.全て選択AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.表示VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.エラー一覧IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ログLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.プロパティウィンドウToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.スタートページToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ネットワークNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.サーバーのファイルを開くOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.サーバーに保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ネットワークの設定OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.オプションOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadmetxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプを開くDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DEBUGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplashformToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersioninfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatstringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptioneditorSetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.新規作成NToolStripButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.HTMLドキュメントHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HSPScriptFileHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.テキストドキュメントTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くOToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.上書き保存SToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りUToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.コピーCToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.貼り付けPToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.元に戻すUToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.やり直しRToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ヘルプLToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusIcon = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelSpacer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelSpacer2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripPanel_FormMain.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DockPanel1
        '
        Me.DockPanel1.ActiveAutoHideContent = Nothing
        Me.DockPanel1.BackColor = System.Drawing.Color.Transparent
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.DockBackColor = System.Drawing.Color.Transparent
        Me.DockPanel1.Location = New System.Drawing.Point(0, 49)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Size = New System.Drawing.Size(761, 441)
        DockPanelGradient1.EndColor = System.Drawing.SystemColors.ControlLight
        DockPanelGradient1.StartColor = System.Drawing.SystemColors.ControlLight
        AutoHideStripSkin1.DockStripGradient = DockPanelGradient1
        TabGradient1.EndColor = System.Drawing.SystemColors.Control
        TabGradient1.StartColor = System.Drawing.SystemColors.Control
        TabGradient1.TextColor = System.Drawing.SystemColors.ControlDarkDark
        AutoHideStripSkin1.TabGradient = TabGradient1
        DockPanelSkin1.AutoHideStripSkin = AutoHideStripSkin1
        TabGradient2.EndColor = System.Drawing.SystemColors.ControlLightLight
        TabGradient2.StartColor = System.Drawing.SystemColors.ControlLightLight
        TabGradient2.TextColor = System.Drawing.SystemColors.ControlText
        DockPaneStripGradient1.ActiveTabGradient = TabGradient2
        DockPanelGradient2.EndColor = System.Drawing.SystemColors.Control
        DockPanelGradient2.StartColor = System.Drawing.SystemColors.Control
        DockPaneStripGradient1.DockStripGradient = DockPanelGradient2
        TabGradient3.EndColor = System.Drawing.SystemColors.ControlLight
        TabGradient3.StartColor = System.Drawing.SystemColors.ControlLight
        TabGradient3.TextColor = System.Drawing.SystemColors.ControlText
        DockPaneStripGradient1.InactiveTabGradient = TabGradient3
        DockPaneStripSkin1.DocumentGradient = DockPaneStripGradient1
        TabGradient4.EndColor = System.Drawing.SystemColors.ActiveCaption
        TabGradient4.LinearGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        TabGradient4.StartColor = System.Drawing.SystemColors.GradientActiveCaption
        TabGradient4.TextColor = System.Drawing.SystemColors.ActiveCaptionText
        DockPaneStripToolWindowGradient1.ActiveCaptionGradient = TabGradient4
        TabGradient5.EndColor = System.Drawing.SystemColors.Control
        TabGradient5.StartColor = System.Drawing.SystemColors.Control
        TabGradient5.TextColor = System.Drawing.SystemColors.ControlText
        DockPaneStripToolWindowGradient1.ActiveTabGradient = TabGradient5
        DockPanelGradient3.EndColor = System.Drawing.SystemColors.ControlLight
        DockPanelGradient3.StartColor = System.Drawing.SystemColors.ControlLight
        DockPaneStripToolWindowGradient1.DockStripGradient = DockPanelGradient3
        TabGradient6.EndColor = System.Drawing.SystemColors.GradientInactiveCaption
        TabGradient6.LinearGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        TabGradient6.StartColor = System.Drawing.SystemColors.GradientInactiveCaption
        TabGradient6.TextColor = System.Drawing.SystemColors.ControlText
        DockPaneStripToolWindowGradient1.InactiveCaptionGradient = TabGradient6
        TabGradient7.EndColor = System.Drawing.Color.Transparent
        TabGradient7.StartColor = System.Drawing.Color.Transparent
        TabGradient7.TextColor = System.Drawing.SystemColors.ControlDarkDark
        DockPaneStripToolWindowGradient1.InactiveTabGradient = TabGradient7
        DockPaneStripSkin1.ToolWindowGradient = DockPaneStripToolWindowGradient1
        DockPanelSkin1.DockPaneStripSkin = DockPaneStripSkin1
        Me.DockPanel1.Theme = New DockTheme.PlainTheme(DockPanelSkin1)
        Me.DockPanel1.TabIndex = 4
        '
        'TimerMain
        '
        '
        'oFD1
        '
        Me.oFD1.Filter = "HTML形式|*.html|テキスト ドキュメント|*.txt|すべてのファイル|*"
        '
        'ToolStripPanel_FormMain
        '
        Me.ToolStripPanel_FormMain.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripPanel_FormMain.BackgroundImageLayout = Global.MlEditor1.My.MySettings.Default.MainForm_ToolStripPanel_bgLayout
        Me.ToolStripPanel_FormMain.Controls.Add(Me.MenuStrip1)
        Me.ToolStripPanel_FormMain.Controls.Add(Me.ToolStrip1)
        Me.ToolStripPanel_FormMain.DataBindings.Add(New System.Windows.Forms.Binding("BackgroundImageLayout", Global.MlEditor1.My.MySettings.Default, "MainForm_ToolStripPanel_bgLayout", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolStripPanel_FormMain.DataBindings.Add(New System.Windows.Forms.Binding("RenderMode", Global.MlEditor1.My.MySettings.Default, "MainForm_ObjectsRenderMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolStripPanel_FormMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStripPanel_FormMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripPanel_FormMain.Name = "ToolStripPanel_FormMain"
        Me.ToolStripPanel_FormMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.ToolStripPanel_FormMain.RenderMode = Global.MlEditor1.My.MySettings.Default.MainForm_ObjectsRenderMode
        Me.ToolStripPanel_FormMain.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripPanel_FormMain.Size = New System.Drawing.Size(761, 49)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.DataBindings.Add(New System.Windows.Forms.Binding("RenderMode", Global.MlEditor1.My.MySettings.Default, "MainForm_ObjectsRenderMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.表示VToolStripMenuItem, Me.ネットワークNToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem, Me.DEBUGToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = Global.MlEditor1.My.MySettings.Default.MainForm_ObjectsRenderMode
        Me.MenuStrip1.Size = New System.Drawing.Size(761, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripMenuItem, Me.開くO9ToolStripMenuItem, Me.上書き保存S9ToolStripMenuItem, Me.名前をつけて保存AToolStripMenuItem, Me.ToolStripMenuItem1, Me.終了ToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '新規作成NToolStripMenuItem
        '
        Me.新規作成NToolStripMenuItem.Name = "新規作成NToolStripMenuItem"
        Me.新規作成NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成NToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.新規作成NToolStripMenuItem.Text = "新規作成(&N)"
        '
        '開くO9ToolStripMenuItem
        '
        Me.開くO9ToolStripMenuItem.Name = "開くO9ToolStripMenuItem"
        Me.開くO9ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くO9ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.開くO9ToolStripMenuItem.Text = "開く(&O)"
        '
        '上書き保存S9ToolStripMenuItem
        '
        Me.上書き保存S9ToolStripMenuItem.Enabled = False
        Me.上書き保存S9ToolStripMenuItem.Name = "上書き保存S9ToolStripMenuItem"
        Me.上書き保存S9ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存S9ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.上書き保存S9ToolStripMenuItem.Text = "上書き保存(&S)"
        '
        '名前をつけて保存AToolStripMenuItem
        '
        Me.名前をつけて保存AToolStripMenuItem.Enabled = False
        Me.名前をつけて保存AToolStripMenuItem.Name = "名前をつけて保存AToolStripMenuItem"
        Me.名前をつけて保存AToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.名前をつけて保存AToolStripMenuItem.Text = "名前をつけて保存(&A)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 6)
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.終了ToolStripMenuItem.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すUToolStripMenuItem, Me.やり直しRToolStripMenuItem, Me.ToolStripMenuItem2, Me.切り取りCToolStripMenuItem, Me.コピーCToolStripMenuItem, Me.貼り付けPToolStripMenuItem, Me.検索FToolStripMenuItem, Me.置換RToolStripMenuItem, Me.ToolStripMenuItem3, Me.コードテストEToolStripMenuItem, Me.ToolStripSeparator3, Me.全て選択AToolStripMenuItem})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        '元に戻すUToolStripMenuItem
        '
        Me.元に戻すUToolStripMenuItem.Enabled = False
        Me.元に戻すUToolStripMenuItem.Name = "元に戻すUToolStripMenuItem"
        Me.元に戻すUToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.元に戻すUToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.元に戻すUToolStripMenuItem.Text = "元に戻す(&U)"
        '
        'やり直しRToolStripMenuItem
        '
        Me.やり直しRToolStripMenuItem.Enabled = False
        Me.やり直しRToolStripMenuItem.Name = "やり直しRToolStripMenuItem"
        Me.やり直しRToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.やり直しRToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.やり直しRToolStripMenuItem.Text = "やり直し(&R)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(166, 6)
        '
        '切り取りCToolStripMenuItem
        '
        Me.切り取りCToolStripMenuItem.Enabled = False
        Me.切り取りCToolStripMenuItem.Name = "切り取りCToolStripMenuItem"
        Me.切り取りCToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.切り取りCToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.切り取りCToolStripMenuItem.Text = "切り取り(&T)"
        '
        'コピーCToolStripMenuItem
        '
        Me.コピーCToolStripMenuItem.Enabled = False
        Me.コピーCToolStripMenuItem.Name = "コピーCToolStripMenuItem"
        Me.コピーCToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.コピーCToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.コピーCToolStripMenuItem.Text = "コピー(&C)"
        '
        '貼り付けPToolStripMenuItem
        '
        Me.貼り付けPToolStripMenuItem.Enabled = False
        Me.貼り付けPToolStripMenuItem.Name = "貼り付けPToolStripMenuItem"
        Me.貼り付けPToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.貼り付けPToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.貼り付けPToolStripMenuItem.Text = "貼り付け(&P)"
        '
        '検索FToolStripMenuItem
        '
        Me.検索FToolStripMenuItem.Enabled = False
        Me.検索FToolStripMenuItem.Name = "検索FToolStripMenuItem"
        Me.検索FToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.検索FToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.検索FToolStripMenuItem.Text = "検索(&F)"
        '
        '置換RToolStripMenuItem
        '
        Me.置換RToolStripMenuItem.Enabled = False
        Me.置換RToolStripMenuItem.Name = "置換RToolStripMenuItem"
        Me.置換RToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.置換RToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.置換RToolStripMenuItem.Text = "置換(&R)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(166, 6)
        '
        'コードテストEToolStripMenuItem
        '
        Me.コードテストEToolStripMenuItem.Enabled = False
        Me.コードテストEToolStripMenuItem.Name = "コードテストEToolStripMenuItem"
        Me.コードテストEToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.コードテストEToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.コードテストEToolStripMenuItem.Text = "コードテスト(&E)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(166, 6)
        '
        '全て選択AToolStripMenuItem
        '
        Me.全て選択AToolStripMenuItem.Enabled = False
        Me.全て選択AToolStripMenuItem.Name = "全て選択AToolStripMenuItem"
        Me.全て選択AToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.全て選択AToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.全て選択AToolStripMenuItem.Text = "全て選択(&A)"
        '
        '表示VToolStripMenuItem
        '
        Me.表示VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.エラー一覧IToolStripMenuItem, Me.ログLToolStripMenuItem, Me.プロパティウィンドウToolStripMenuItem, Me.スタートページToolStripMenuItem})
        Me.表示VToolStripMenuItem.Name = "表示VToolStripMenuItem"
        Me.表示VToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.表示VToolStripMenuItem.Text = "表示(&V)"
        '
        'エラー一覧IToolStripMenuItem
        '
        Me.エラー一覧IToolStripMenuItem.CheckOnClick = True
        Me.エラー一覧IToolStripMenuItem.Name = "エラー一覧IToolStripMenuItem"
        Me.エラー一覧IToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.エラー一覧IToolStripMenuItem.Text = "エラー一覧(&I)"
        '
        'ログLToolStripMenuItem
        '
        Me.ログLToolStripMenuItem.CheckOnClick = True
        Me.ログLToolStripMenuItem.Name = "ログLToolStripMenuItem"
        Me.ログLToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ログLToolStripMenuItem.Text = "ログ(&L)"
        '
        'プロパティウィンドウToolStripMenuItem
        '
        Me.プロパティウィンドウToolStripMenuItem.CheckOnClick = True
        Me.プロパティウィンドウToolStripMenuItem.Name = "プロパティウィンドウToolStripMenuItem"
        Me.プロパティウィンドウToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.プロパティウィンドウToolStripMenuItem.Text = "プロパティ ウィンドウ"
        '
        'スタートページToolStripMenuItem
        '
        Me.スタートページToolStripMenuItem.CheckOnClick = True
        Me.スタートページToolStripMenuItem.Enabled = False
        Me.スタートページToolStripMenuItem.Name = "スタートページToolStripMenuItem"
        Me.スタートページToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.スタートページToolStripMenuItem.Text = "スタート ページ"
        Me.スタートページToolStripMenuItem.Visible = False
        '
        'ネットワークNToolStripMenuItem
        '
        Me.ネットワークNToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.サーバーのファイルを開くOToolStripMenuItem, Me.サーバーに保存SToolStripMenuItem, Me.ToolStripMenuItem4, Me.ネットワークの設定OToolStripMenuItem})
        Me.ネットワークNToolStripMenuItem.Enabled = Global.MlEditor1.My.MySettings.Default.System_EnableNetworkComponents
        Me.ネットワークNToolStripMenuItem.Name = "ネットワークNToolStripMenuItem"
        Me.ネットワークNToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.ネットワークNToolStripMenuItem.Text = "ネットワーク(&N)"
        Me.ネットワークNToolStripMenuItem.Visible = Global.MlEditor1.My.MySettings.Default.System_EnableNetworkComponents
        '
        'サーバーのファイルを開くOToolStripMenuItem
        '
        Me.サーバーのファイルを開くOToolStripMenuItem.Name = "サーバーのファイルを開くOToolStripMenuItem"
        Me.サーバーのファイルを開くOToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.サーバーのファイルを開くOToolStripMenuItem.Text = "サーバーのファイルを開く(&I)"
        '
        'サーバーに保存SToolStripMenuItem
        '
        Me.サーバーに保存SToolStripMenuItem.Name = "サーバーに保存SToolStripMenuItem"
        Me.サーバーに保存SToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.サーバーに保存SToolStripMenuItem.Text = "サーバーに保存(&S)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(189, 6)
        '
        'ネットワークの設定OToolStripMenuItem
        '
        Me.ネットワークの設定OToolStripMenuItem.Name = "ネットワークの設定OToolStripMenuItem"
        Me.ネットワークの設定OToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ネットワークの設定OToolStripMenuItem.Text = "ネットワークの設定(&O)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.オプションOToolStripMenuItem})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'オプションOToolStripMenuItem
        '
        Me.オプションOToolStripMenuItem.Name = "オプションOToolStripMenuItem"
        Me.オプションOToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.オプションOToolStripMenuItem.Text = "オプション(&O)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadmetxtToolStripMenuItem, Me.ヘルプを開くDToolStripMenuItem, Me.ToolStripMenuItem5, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'ReadmetxtToolStripMenuItem
        '
        Me.ReadmetxtToolStripMenuItem.Name = "ReadmetxtToolStripMenuItem"
        Me.ReadmetxtToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ReadmetxtToolStripMenuItem.Text = "readme.txt"
        '
        'ヘルプを開くDToolStripMenuItem
        '
        Me.ヘルプを開くDToolStripMenuItem.Name = "ヘルプを開くDToolStripMenuItem"
        Me.ヘルプを開くDToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ヘルプを開くDToolStripMenuItem.Text = "ヘルプを開く(&D)"
        Me.ヘルプを開くDToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(152, 6)
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)"
        '
        'DEBUGToolStripMenuItem
        '
        Me.DEBUGToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SplashformToolStripMenuItem, Me.VersioninfoToolStripMenuItem, Me.StatstringToolStripMenuItem, Me.OptioneditorSetToolStripMenuItem})
        Me.DEBUGToolStripMenuItem.Name = "DEBUGToolStripMenuItem"
        Me.DEBUGToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.DEBUGToolStripMenuItem.Text = "DEBUG"
        '
        'SplashformToolStripMenuItem
        '
        Me.SplashformToolStripMenuItem.Name = "SplashformToolStripMenuItem"
        Me.SplashformToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SplashformToolStripMenuItem.Text = "splashform"
        '
        'VersioninfoToolStripMenuItem
        '
        Me.VersioninfoToolStripMenuItem.Name = "VersioninfoToolStripMenuItem"
        Me.VersioninfoToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.VersioninfoToolStripMenuItem.Text = "versioninfo"
        '
        'StatstringToolStripMenuItem
        '
        Me.StatstringToolStripMenuItem.Name = "StatstringToolStripMenuItem"
        Me.StatstringToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.StatstringToolStripMenuItem.Text = "statstring"
        '
        'OptioneditorSetToolStripMenuItem
        '
        Me.OptioneditorSetToolStripMenuItem.Name = "OptioneditorSetToolStripMenuItem"
        Me.OptioneditorSetToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OptioneditorSetToolStripMenuItem.Text = "option_editorSet"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.DataBindings.Add(New System.Windows.Forms.Binding("RenderMode", Global.MlEditor1.My.MySettings.Default, "MainForm_ObjectsRenderMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripButton, Me.開くOToolStripButton, Me.上書き保存SToolStripButton, Me.toolStripSeparator, Me.切り取りUToolStripButton, Me.コピーCToolStripButton, Me.貼り付けPToolStripButton, Me.toolStripSeparator1, Me.元に戻すUToolStripButton, Me.やり直しRToolStripButton, Me.ToolStripSeparator2, Me.ヘルプLToolStripButton})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = Global.MlEditor1.My.MySettings.Default.MainForm_ObjectsRenderMode
        Me.ToolStrip1.Size = New System.Drawing.Size(761, 25)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 0
        '
        '新規作成NToolStripButton
        '
        Me.新規作成NToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.新規作成NToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLドキュメントHToolStripMenuItem, Me.HSPScriptFileHToolStripMenuItem, Me.テキストドキュメントTToolStripMenuItem})
        Me.新規作成NToolStripButton.Image = CType(resources.GetObject("新規作成NToolStripButton.Image"), System.Drawing.Image)
        Me.新規作成NToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripButton.Name = "新規作成NToolStripButton"
        Me.新規作成NToolStripButton.Size = New System.Drawing.Size(32, 22)
        Me.新規作成NToolStripButton.Text = "新規作成(&N)"
        '
        'HTMLドキュメントHToolStripMenuItem
        '
        Me.HTMLドキュメントHToolStripMenuItem.Name = "HTMLドキュメントHToolStripMenuItem"
        Me.HTMLドキュメントHToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.HTMLドキュメントHToolStripMenuItem.Text = "HTML ドキュメント(&M)"
        '
        'HSPScriptFileHToolStripMenuItem
        '
        Me.HSPScriptFileHToolStripMenuItem.Name = "HSPScriptFileHToolStripMenuItem"
        Me.HSPScriptFileHToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.HSPScriptFileHToolStripMenuItem.Text = "HSP Script File(&H)"
        '
        'テキストドキュメントTToolStripMenuItem
        '
        Me.テキストドキュメントTToolStripMenuItem.Name = "テキストドキュメントTToolStripMenuItem"
        Me.テキストドキュメントTToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.テキストドキュメントTToolStripMenuItem.Text = "テキスト ドキュメント(&T)"
        '
        '開くOToolStripButton
        '
        Me.開くOToolStripButton.Image = CType(resources.GetObject("開くOToolStripButton.Image"), System.Drawing.Image)
        Me.開くOToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripButton.Name = "開くOToolStripButton"
        Me.開くOToolStripButton.Size = New System.Drawing.Size(59, 22)
        Me.開くOToolStripButton.Text = "開く(&O)"
        '
        '上書き保存SToolStripButton
        '
        Me.上書き保存SToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.上書き保存SToolStripButton.Enabled = False
        Me.上書き保存SToolStripButton.Image = CType(resources.GetObject("上書き保存SToolStripButton.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripButton.Name = "上書き保存SToolStripButton"
        Me.上書き保存SToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.上書き保存SToolStripButton.Text = "上書き保存(&S)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        '切り取りUToolStripButton
        '
        Me.切り取りUToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.切り取りUToolStripButton.Enabled = False
        Me.切り取りUToolStripButton.Image = CType(resources.GetObject("切り取りUToolStripButton.Image"), System.Drawing.Image)
        Me.切り取りUToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.切り取りUToolStripButton.Name = "切り取りUToolStripButton"
        Me.切り取りUToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.切り取りUToolStripButton.Text = "切り取り(&U)"
        '
        'コピーCToolStripButton
        '
        Me.コピーCToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.コピーCToolStripButton.Enabled = False
        Me.コピーCToolStripButton.Image = CType(resources.GetObject("コピーCToolStripButton.Image"), System.Drawing.Image)
        Me.コピーCToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.コピーCToolStripButton.Name = "コピーCToolStripButton"
        Me.コピーCToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.コピーCToolStripButton.Text = "コピー(&C)"
        '
        '貼り付けPToolStripButton
        '
        Me.貼り付けPToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.貼り付けPToolStripButton.Enabled = False
        Me.貼り付けPToolStripButton.Image = CType(resources.GetObject("貼り付けPToolStripButton.Image"), System.Drawing.Image)
        Me.貼り付けPToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.貼り付けPToolStripButton.Name = "貼り付けPToolStripButton"
        Me.貼り付けPToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.貼り付けPToolStripButton.Text = "貼り付け(&P)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        '元に戻すUToolStripButton
        '
        Me.元に戻すUToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.元に戻すUToolStripButton.Enabled = False
        Me.元に戻すUToolStripButton.Image = CType(resources.GetObject("元に戻すUToolStripButton.Image"), System.Drawing.Image)
        Me.元に戻すUToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.元に戻すUToolStripButton.Name = "元に戻すUToolStripButton"
        Me.元に戻すUToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.元に戻すUToolStripButton.Text = "ToolStripButton1"
        '
        'やり直しRToolStripButton
        '
        Me.やり直しRToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.やり直しRToolStripButton.Enabled = False
        Me.やり直しRToolStripButton.Image = CType(resources.GetObject("やり直しRToolStripButton.Image"), System.Drawing.Image)
        Me.やり直しRToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.やり直しRToolStripButton.Name = "やり直しRToolStripButton"
        Me.やり直しRToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.やり直しRToolStripButton.Text = "ToolStripButton2"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ヘルプLToolStripButton
        '
        Me.ヘルプLToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ヘルプLToolStripButton.Image = CType(resources.GetObject("ヘルプLToolStripButton.Image"), System.Drawing.Image)
        Me.ヘルプLToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ヘルプLToolStripButton.Name = "ヘルプLToolStripButton"
        Me.ヘルプLToolStripButton.Size = New System.Drawing.Size(68, 22)
        Me.ヘルプLToolStripButton.Text = "ヘルプ(&L)"
        Me.ヘルプLToolStripButton.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImageLayout = Global.MlEditor1.My.MySettings.Default.MainForm_StatusStrip_bgLayout
        Me.StatusStrip1.DataBindings.Add(New System.Windows.Forms.Binding("BackgroundImageLayout", Global.MlEditor1.My.MySettings.Default, "MainForm_StatusStrip_bgLayout", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StatusStrip1.DataBindings.Add(New System.Windows.Forms.Binding("RenderMode", Global.MlEditor1.My.MySettings.Default, "MainForm_ObjectsRenderMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusIcon, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelSpacer, Me.ToolStripStatusLabelSpacer2, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 490)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = Global.MlEditor1.My.MySettings.Default.MainForm_ObjectsRenderMode
        Me.StatusStrip1.Size = New System.Drawing.Size(761, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip"
        '
        'ToolStripStatusIcon
        '
        Me.ToolStripStatusIcon.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusIcon.Name = "ToolStripStatusIcon"
        Me.ToolStripStatusIcon.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripStatusLabel1.Text = "コマンド"
        '
        'ToolStripStatusLabelSpacer
        '
        Me.ToolStripStatusLabelSpacer.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabelSpacer.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabelSpacer.Name = "ToolStripStatusLabelSpacer"
        Me.ToolStripStatusLabelSpacer.Size = New System.Drawing.Size(566, 17)
        Me.ToolStripStatusLabelSpacer.Spring = True
        '
        'ToolStripStatusLabelSpacer2
        '
        Me.ToolStripStatusLabelSpacer2.AutoSize = False
        Me.ToolStripStatusLabelSpacer2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabelSpacer2.Name = "ToolStripStatusLabelSpacer2"
        Me.ToolStripStatusLabelSpacer2.Size = New System.Drawing.Size(20, 17)
        Me.ToolStripStatusLabelSpacer2.Text = "　　"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(120, 17)
        Me.ToolStripStatusLabel2.Text = "ready"
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(761, 512)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.ToolStripPanel_FormMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.ToolStripPanel_FormMain.ResumeLayout(False)
        Me.ToolStripPanel_FormMain.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DockPanel1 As WeifenLuo.WinFormsUI.Docking.DockPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents 開くOToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 上書き保存SToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りUToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents コピーCToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 貼り付けPToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 表示VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 新規作成NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くO9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 元に戻すUToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents やり直しRToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 上書き保存S9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前をつけて保存AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ネットワークNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 元に戻すUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents やり直しRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コピーCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全て選択AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ログLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents サーバーのファイルを開くOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ネットワークの設定OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプを開くDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerMain As System.Windows.Forms.Timer
    Friend WithEvents コードテストEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 新規作成NToolStripButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents HTMLドキュメントHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HSPScriptFileHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents テキストドキュメントTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents oFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripStatusIcon As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelSpacer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelSpacer2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ヘルプLToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DEBUGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplashformToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersioninfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatstringToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptioneditorSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents プロパティウィンドウToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents スタートページToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPanel_FormMain As System.Windows.Forms.ToolStripPanel
    Friend WithEvents サーバーに保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 置換RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadmetxtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents エラー一覧IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
