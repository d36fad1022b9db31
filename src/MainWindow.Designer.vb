<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWindow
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.開くOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.URLを開くUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ファイル名を表示MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ファイルのプロパティToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.表示VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ウィンドウの半透明GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.再生PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.再生PToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.停止SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.有効ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.無効ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.設定OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.再生 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.開くOToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ヘルプLToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.有効TToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.無効UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripContainer2 = New System.Windows.Forms.ToolStripContainer
        Me.Playtime = New System.Windows.Forms.TextBox
        Me.InfoBoxtxt = New System.Windows.Forms.TextBox
        Me.PlayingFile = New System.Windows.Forms.TextBox
        Me.PlayStat = New System.Windows.Forms.TextBox
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStripContainer2.ContentPanel.SuspendLayout()
        Me.ToolStripContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.表示VToolStripMenuItem, Me.再生PToolStripMenuItem, Me.ツールTToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(452, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.開くOToolStripMenuItem, Me.URLを開くUToolStripMenuItem, Me.ToolStripSeparator3, Me.ファイル名を表示MToolStripMenuItem, Me.ファイルのプロパティToolStripMenuItem, Me.ToolStripSeparator4, Me.終了ToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '開くOToolStripMenuItem
        '
        Me.開くOToolStripMenuItem.Name = "開くOToolStripMenuItem"
        Me.開くOToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.開くOToolStripMenuItem.Text = "開く(&O)"
        '
        'URLを開くUToolStripMenuItem
        '
        Me.URLを開くUToolStripMenuItem.Enabled = False
        Me.URLを開くUToolStripMenuItem.Name = "URLを開くUToolStripMenuItem"
        Me.URLを開くUToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.URLを開くUToolStripMenuItem.Text = "URLを開く(&U)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(171, 6)
        '
        'ファイル名を表示MToolStripMenuItem
        '
        Me.ファイル名を表示MToolStripMenuItem.Name = "ファイル名を表示MToolStripMenuItem"
        Me.ファイル名を表示MToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ファイル名を表示MToolStripMenuItem.Text = "ファイル名を表示(&M)"
        '
        'ファイルのプロパティToolStripMenuItem
        '
        Me.ファイルのプロパティToolStripMenuItem.Enabled = False
        Me.ファイルのプロパティToolStripMenuItem.Name = "ファイルのプロパティToolStripMenuItem"
        Me.ファイルのプロパティToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ファイルのプロパティToolStripMenuItem.Text = "ファイルのプロパティ(&R)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(171, 6)
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.終了ToolStripMenuItem.Text = "終了(&X)"
        '
        '表示VToolStripMenuItem
        '
        Me.表示VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ウィンドウの半透明GToolStripMenuItem})
        Me.表示VToolStripMenuItem.Name = "表示VToolStripMenuItem"
        Me.表示VToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.表示VToolStripMenuItem.Text = "表示(&V)"
        '
        'ウィンドウの半透明GToolStripMenuItem
        '
        Me.ウィンドウの半透明GToolStripMenuItem.AutoToolTip = True
        Me.ウィンドウの半透明GToolStripMenuItem.Name = "ウィンドウの半透明GToolStripMenuItem"
        Me.ウィンドウの半透明GToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ウィンドウの半透明GToolStripMenuItem.Text = "ウィンドウの半透明(&G)"
        '
        '再生PToolStripMenuItem
        '
        Me.再生PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.再生PToolStripMenuItem1, Me.停止SToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.再生PToolStripMenuItem.Name = "再生PToolStripMenuItem"
        Me.再生PToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.再生PToolStripMenuItem.Text = "再生(&P)"
        '
        '再生PToolStripMenuItem1
        '
        Me.再生PToolStripMenuItem1.Name = "再生PToolStripMenuItem1"
        Me.再生PToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.再生PToolStripMenuItem1.Text = "再生/一時停止(&P)"
        '
        '停止SToolStripMenuItem
        '
        Me.停止SToolStripMenuItem.Name = "停止SToolStripMenuItem"
        Me.停止SToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.停止SToolStripMenuItem.Text = "停止(&S)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.有効ToolStripMenuItem, Me.無効ToolStripMenuItem})
        Me.ToolStripMenuItem1.Enabled = False
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem1.Text = "リピート再生(&R)"
        '
        '有効ToolStripMenuItem
        '
        Me.有効ToolStripMenuItem.Name = "有効ToolStripMenuItem"
        Me.有効ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.有効ToolStripMenuItem.Text = "有効(&R)"
        '
        '無効ToolStripMenuItem
        '
        Me.無効ToolStripMenuItem.Name = "無効ToolStripMenuItem"
        Me.無効ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.無効ToolStripMenuItem.Text = "無効(&U)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設定OToolStripMenuItem, Me.ヘルプToolStripMenuItem3, Me.ToolStripSeparator1, Me.バージョン情報ToolStripMenuItem})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        '設定OToolStripMenuItem
        '
        Me.設定OToolStripMenuItem.Name = "設定OToolStripMenuItem"
        Me.設定OToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.設定OToolStripMenuItem.Text = "設定(&O)"
        '
        'ヘルプToolStripMenuItem3
        '
        Me.ヘルプToolStripMenuItem3.Enabled = False
        Me.ヘルプToolStripMenuItem3.Name = "ヘルプToolStripMenuItem3"
        Me.ヘルプToolStripMenuItem3.Size = New System.Drawing.Size(155, 22)
        Me.ヘルプToolStripMenuItem3.Text = "ヘルプ(&H)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(152, 6)
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報(&V)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 183)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(452, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(126, 17)
        Me.ToolStripStatusLabel1.Text = "Pelmeren"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(9, 17)
        Me.ToolStripStatusLabel3.Text = " "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(56, 17)
        Me.ToolStripStatusLabel2.Text = "Alpha ver."
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 23)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(442, 84)
        Me.TextBox1.TabIndex = 2
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.WebBrowser1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(452, 134)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(452, 159)
        Me.ToolStripContainer1.TabIndex = 4
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, -1)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(439, 135)
        Me.WebBrowser1.TabIndex = 0
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(442, 162)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.再生, Me.ToolStripButton2, Me.開くOToolStripButton, Me.toolStripSeparator, Me.ヘルプLToolStripButton, Me.ToolStripDropDownButton1, Me.toolStripSeparator2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 134)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(452, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        '再生
        '
        Me.再生.Image = CType(resources.GetObject("再生.Image"), System.Drawing.Image)
        Me.再生.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.再生.Name = "再生"
        Me.再生.Size = New System.Drawing.Size(118, 22)
        Me.再生.Text = "再生/一時停止(&P)"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripButton2.Text = "停止(&S)"
        '
        '開くOToolStripButton
        '
        Me.開くOToolStripButton.Image = CType(resources.GetObject("開くOToolStripButton.Image"), System.Drawing.Image)
        Me.開くOToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripButton.Name = "開くOToolStripButton"
        Me.開くOToolStripButton.Size = New System.Drawing.Size(59, 22)
        Me.開くOToolStripButton.Text = "開く(&O)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ヘルプLToolStripButton
        '
        Me.ヘルプLToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ヘルプLToolStripButton.Enabled = False
        Me.ヘルプLToolStripButton.Image = CType(resources.GetObject("ヘルプLToolStripButton.Image"), System.Drawing.Image)
        Me.ヘルプLToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ヘルプLToolStripButton.Name = "ヘルプLToolStripButton"
        Me.ヘルプLToolStripButton.Size = New System.Drawing.Size(68, 22)
        Me.ヘルプLToolStripButton.Text = "ヘルプ(&L)"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripDropDownButton1.Text = "再生オプション(&O)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.有効TToolStripMenuItem1, Me.無効UToolStripMenuItem})
        Me.ToolStripMenuItem2.Enabled = False
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem2.Text = "リピート再生(&R)"
        '
        '有効TToolStripMenuItem1
        '
        Me.有効TToolStripMenuItem1.Name = "有効TToolStripMenuItem1"
        Me.有効TToolStripMenuItem1.Size = New System.Drawing.Size(110, 22)
        Me.有効TToolStripMenuItem1.Text = "有効(&R)"
        '
        '無効UToolStripMenuItem
        '
        Me.無効UToolStripMenuItem.Name = "無効UToolStripMenuItem"
        Me.無効UToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.無効UToolStripMenuItem.Text = "無効(&U)"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripContainer2
        '
        '
        'ToolStripContainer2.ContentPanel
        '
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.Playtime)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.InfoBoxtxt)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.PlayingFile)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.PlayStat)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.ToolStrip1)
        Me.ToolStripContainer2.ContentPanel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripContainer2.ContentPanel.Size = New System.Drawing.Size(452, 159)
        Me.ToolStripContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer2.LeftToolStripPanelVisible = False
        Me.ToolStripContainer2.Location = New System.Drawing.Point(0, 24)
        Me.ToolStripContainer2.Name = "ToolStripContainer2"
        Me.ToolStripContainer2.RightToolStripPanelVisible = False
        Me.ToolStripContainer2.Size = New System.Drawing.Size(452, 159)
        Me.ToolStripContainer2.TabIndex = 5
        Me.ToolStripContainer2.Text = "ToolStripContainer2"
        Me.ToolStripContainer2.TopToolStripPanelVisible = False
        '
        'Playtime
        '
        Me.Playtime.BackColor = System.Drawing.SystemColors.Window
        Me.Playtime.Enabled = False
        Me.Playtime.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Playtime.Location = New System.Drawing.Point(349, 115)
        Me.Playtime.Multiline = True
        Me.Playtime.Name = "Playtime"
        Me.Playtime.ReadOnly = True
        Me.Playtime.Size = New System.Drawing.Size(103, 20)
        Me.Playtime.TabIndex = 8
        Me.Playtime.Text = "--:--/--:--"
        Me.Playtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InfoBoxtxt
        '
        Me.InfoBoxtxt.BackColor = System.Drawing.Color.White
        Me.InfoBoxtxt.ForeColor = System.Drawing.Color.RoyalBlue
        Me.InfoBoxtxt.Location = New System.Drawing.Point(0, 0)
        Me.InfoBoxtxt.Multiline = True
        Me.InfoBoxtxt.Name = "InfoBoxtxt"
        Me.InfoBoxtxt.ReadOnly = True
        Me.InfoBoxtxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.InfoBoxtxt.Size = New System.Drawing.Size(452, 116)
        Me.InfoBoxtxt.TabIndex = 7
        Me.InfoBoxtxt.Text = "■ PelmeRen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PlayingFile
        '
        Me.PlayingFile.BackColor = System.Drawing.Color.White
        Me.PlayingFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PlayingFile.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.PlayingFile.Location = New System.Drawing.Point(89, 113)
        Me.PlayingFile.Multiline = True
        Me.PlayingFile.Name = "PlayingFile"
        Me.PlayingFile.ReadOnly = True
        Me.PlayingFile.Size = New System.Drawing.Size(263, 22)
        Me.PlayingFile.TabIndex = 6
        '
        'PlayStat
        '
        Me.PlayStat.BackColor = System.Drawing.Color.White
        Me.PlayStat.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PlayStat.ForeColor = System.Drawing.Color.RoyalBlue
        Me.PlayStat.Location = New System.Drawing.Point(0, 113)
        Me.PlayStat.Name = "PlayStat"
        Me.PlayStat.ReadOnly = True
        Me.PlayStat.Size = New System.Drawing.Size(90, 22)
        Me.PlayStat.TabIndex = 5
        Me.PlayStat.Text = "♪再生中..."
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 172
        Me.LineShape1.X2 = 298
        Me.LineShape1.Y1 = 9
        Me.LineShape1.Y2 = 11
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(452, 205)
        Me.ShapeContainer2.TabIndex = 7
        Me.ShapeContainer2.TabStop = False
        '
        'MainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(452, 205)
        Me.Controls.Add(Me.ToolStripContainer2)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainWindow"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "PelmeRen"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStripContainer2.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer2.ContentPanel.PerformLayout()
        Me.ToolStripContainer2.ResumeLayout(False)
        Me.ToolStripContainer2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents 再生 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 開くOToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ヘルプLToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripContainer2 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents 開くOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 表示VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents URLを開くUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ファイル名を表示MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ファイルのプロパティToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 再生PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 再生PToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 停止SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 設定OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents PlayStat As System.Windows.Forms.TextBox
    Friend WithEvents PlayingFile As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 有効ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 無効ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoBoxtxt As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 有効TToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 無効UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ウィンドウの半透明GToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Playtime As System.Windows.Forms.TextBox
    Friend WithEvents ヘルプToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel

End Class
