<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Main_ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.データバックアップ復元ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バックアップToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.復元ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.環境設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.電卓ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEB表示住所路線ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ダイレクトメニュー表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初期ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.スキル設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.備品設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Status = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Syohin = New System.Windows.Forms.ToolStripMenuItem()
        Me.台帳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.社員ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Car_Mst = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.取引先ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.日程表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEB表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SQLテストToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DBデバッグToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.集計ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Yotei = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_YoteiSub = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Tori_Sel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Genba_Sel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Car_Sel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Syain_Sel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Bihin_Sel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Syain = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Car = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Bihin = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Kaisya = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Genba = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Tantou = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Seikyu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Syohin = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Num_Inp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Web = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label_Deb_Size = New System.Windows.Forms.Label()
        Me.GroupBox_Login = New System.Windows.Forms.GroupBox()
        Me.Button_Login = New System.Windows.Forms.Button()
        Me.TextBox_Login = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox_Login.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Main_ToolStripStatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 694)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1016, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Main_ToolStripStatusLabel
        '
        Me.Main_ToolStripStatusLabel.Name = "Main_ToolStripStatusLabel"
        Me.Main_ToolStripStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.初期ToolStripMenuItem, Me.台帳ToolStripMenuItem, Me.管理ToolStripMenuItem, Me.集計ToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.データバックアップ復元ToolStripMenuItem, Me.ToolStripSeparator2, Me.環境設定ToolStripMenuItem, Me.ツールToolStripMenuItem, Me.ダイレクトメニュー表示ToolStripMenuItem, Me.終了ToolStripMenuItem})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem1.Text = "新規作成"
        '
        'データバックアップ復元ToolStripMenuItem
        '
        Me.データバックアップ復元ToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.データバックアップ復元ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バックアップToolStripMenuItem, Me.復元ToolStripMenuItem})
        Me.データバックアップ復元ToolStripMenuItem.Name = "データバックアップ復元ToolStripMenuItem"
        Me.データバックアップ復元ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.データバックアップ復元ToolStripMenuItem.Text = "データ管理/復元"
        '
        'バックアップToolStripMenuItem
        '
        Me.バックアップToolStripMenuItem.Name = "バックアップToolStripMenuItem"
        Me.バックアップToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.バックアップToolStripMenuItem.Text = "バックアップ"
        '
        '復元ToolStripMenuItem
        '
        Me.復元ToolStripMenuItem.Name = "復元ToolStripMenuItem"
        Me.復元ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.復元ToolStripMenuItem.Text = "復元"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(169, 6)
        '
        '環境設定ToolStripMenuItem
        '
        Me.環境設定ToolStripMenuItem.Name = "環境設定ToolStripMenuItem"
        Me.環境設定ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.環境設定ToolStripMenuItem.Text = "環境設定"
        '
        'ツールToolStripMenuItem
        '
        Me.ツールToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ツールToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.電卓ToolStripMenuItem, Me.WEB表示住所路線ToolStripMenuItem})
        Me.ツールToolStripMenuItem.Name = "ツールToolStripMenuItem"
        Me.ツールToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ツールToolStripMenuItem.Text = "ツール"
        '
        '電卓ToolStripMenuItem
        '
        Me.電卓ToolStripMenuItem.Name = "電卓ToolStripMenuItem"
        Me.電卓ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.電卓ToolStripMenuItem.Text = "電卓"
        '
        'WEB表示住所路線ToolStripMenuItem
        '
        Me.WEB表示住所路線ToolStripMenuItem.Name = "WEB表示住所路線ToolStripMenuItem"
        Me.WEB表示住所路線ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.WEB表示住所路線ToolStripMenuItem.Text = "WEB表示(住所、路線)"
        '
        'ダイレクトメニュー表示ToolStripMenuItem
        '
        Me.ダイレクトメニュー表示ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ダイレクトメニュー表示ToolStripMenuItem.Name = "ダイレクトメニュー表示ToolStripMenuItem"
        Me.ダイレクトメニュー表示ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ダイレクトメニュー表示ToolStripMenuItem.Text = "ダイレクトメニュー表示"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        '初期ToolStripMenuItem
        '
        Me.初期ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem_Status, Me.ToolStripMenuItem_Syohin, Me.備品設定ToolStripMenuItem, Me.スキル設定ToolStripMenuItem})
        Me.初期ToolStripMenuItem.Name = "初期ToolStripMenuItem"
        Me.初期ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.初期ToolStripMenuItem.Text = "初期"
        '
        'スキル設定ToolStripMenuItem
        '
        Me.スキル設定ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.スキル設定ToolStripMenuItem.Name = "スキル設定ToolStripMenuItem"
        Me.スキル設定ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.スキル設定ToolStripMenuItem.Text = "スキル管理"
        '
        '備品設定ToolStripMenuItem
        '
        Me.備品設定ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.備品設定ToolStripMenuItem.Name = "備品設定ToolStripMenuItem"
        Me.備品設定ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.備品設定ToolStripMenuItem.Text = "備品管理"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem7.Text = "初期商品設定"
        '
        'ToolStripMenuItem_Status
        '
        Me.ToolStripMenuItem_Status.Name = "ToolStripMenuItem_Status"
        Me.ToolStripMenuItem_Status.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_Status.Text = "管理ステータス"
        '
        'ToolStripMenuItem_Syohin
        '
        Me.ToolStripMenuItem_Syohin.Name = "ToolStripMenuItem_Syohin"
        Me.ToolStripMenuItem_Syohin.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_Syohin.Text = "商品管理"
        '
        '台帳ToolStripMenuItem
        '
        Me.台帳ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator7, Me.社員ToolStripMenuItem, Me.ToolStripMenuItem_Car_Mst, Me.ToolStripMenuItem4, Me.ToolStripSeparator3, Me.取引先ToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripSeparator4, Me.日程表ToolStripMenuItem})
        Me.台帳ToolStripMenuItem.Name = "台帳ToolStripMenuItem"
        Me.台帳ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.台帳ToolStripMenuItem.Text = "台帳"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(149, 6)
        '
        '社員ToolStripMenuItem
        '
        Me.社員ToolStripMenuItem.Name = "社員ToolStripMenuItem"
        Me.社員ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.社員ToolStripMenuItem.Text = "社員"
        '
        'ToolStripMenuItem_Car_Mst
        '
        Me.ToolStripMenuItem_Car_Mst.Name = "ToolStripMenuItem_Car_Mst"
        Me.ToolStripMenuItem_Car_Mst.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_Car_Mst.Text = "車両"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem4.Text = "備品"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        '取引先ToolStripMenuItem
        '
        Me.取引先ToolStripMenuItem.Name = "取引先ToolStripMenuItem"
        Me.取引先ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.取引先ToolStripMenuItem.Text = "取引先"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem2.Text = "担当者"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem3.Text = "現場"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(149, 6)
        '
        '日程表ToolStripMenuItem
        '
        Me.日程表ToolStripMenuItem.Name = "日程表ToolStripMenuItem"
        Me.日程表ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.日程表ToolStripMenuItem.Text = "日程表"
        '
        '管理ToolStripMenuItem
        '
        Me.管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem_DM, Me.ToolStripSeparator9, Me.ToolStripMenuItem8, Me.WEB表示ToolStripMenuItem, Me.SQLテストToolStripMenuItem, Me.DBデバッグToolStripMenuItem})
        Me.管理ToolStripMenuItem.Name = "管理ToolStripMenuItem"
        Me.管理ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.管理ToolStripMenuItem.Text = "管理"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem5.Text = "請求書発行"
        '
        'ToolStripMenuItem_DM
        '
        Me.ToolStripMenuItem_DM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem_DM.Name = "ToolStripMenuItem_DM"
        Me.ToolStripMenuItem_DM.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_DM.Text = "宛名印刷"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(149, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem8.Text = "電卓"
        '
        'WEB表示ToolStripMenuItem
        '
        Me.WEB表示ToolStripMenuItem.Name = "WEB表示ToolStripMenuItem"
        Me.WEB表示ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.WEB表示ToolStripMenuItem.Text = "WEB表示"
        '
        'SQLテストToolStripMenuItem
        '
        Me.SQLテストToolStripMenuItem.BackColor = System.Drawing.Color.Red
        Me.SQLテストToolStripMenuItem.Name = "SQLテストToolStripMenuItem"
        Me.SQLテストToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SQLテストToolStripMenuItem.Text = "SQLテスト"
        '
        'DBデバッグToolStripMenuItem
        '
        Me.DBデバッグToolStripMenuItem.BackColor = System.Drawing.Color.Red
        Me.DBデバッグToolStripMenuItem.Name = "DBデバッグToolStripMenuItem"
        Me.DBデバッグToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DBデバッグToolStripMenuItem.Text = "DBデバッグ"
        '
        '集計ToolStripMenuItem
        '
        Me.集計ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.集計ToolStripMenuItem.Name = "集計ToolStripMenuItem"
        Me.集計ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.集計ToolStripMenuItem.Text = "集計"
        Me.集計ToolStripMenuItem.Visible = False
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報ToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Yotei, Me.ToolStripButton_YoteiSub, Me.ToolStripButton_Tori_Sel, Me.ToolStripButton_Genba_Sel, Me.ToolStripButton_Car_Sel, Me.ToolStripButton_Syain_Sel, Me.ToolStripButton_Bihin_Sel, Me.ToolStripSeparator5, Me.ToolStripButton_Syain, Me.ToolStripButton_Car, Me.ToolStripButton_Bihin, Me.ToolStripSeparator6, Me.ToolStripButton_Kaisya, Me.ToolStripButton_Genba, Me.ToolStripButton_Tantou, Me.ToolStripSeparator8, Me.ToolStripButton_Seikyu, Me.ToolStripButton_Syohin, Me.ToolStripSeparator10, Me.ToolStripButton_Num_Inp, Me.ToolStripButton_Web, Me.ToolStripSeparator11})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1016, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_Yotei
        '
        Me.ToolStripButton_Yotei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStripButton_Yotei.CheckOnClick = True
        Me.ToolStripButton_Yotei.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Yotei.Image = CType(resources.GetObject("ToolStripButton_Yotei.Image"), System.Drawing.Image)
        Me.ToolStripButton_Yotei.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Yotei.Name = "ToolStripButton_Yotei"
        Me.ToolStripButton_Yotei.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripButton_Yotei.Text = "日程表"
        '
        'ToolStripButton_YoteiSub
        '
        Me.ToolStripButton_YoteiSub.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripButton_YoteiSub.CheckOnClick = True
        Me.ToolStripButton_YoteiSub.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_YoteiSub.Image = CType(resources.GetObject("ToolStripButton_YoteiSub.Image"), System.Drawing.Image)
        Me.ToolStripButton_YoteiSub.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_YoteiSub.Name = "ToolStripButton_YoteiSub"
        Me.ToolStripButton_YoteiSub.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripButton_YoteiSub.Text = "日程表詳細"
        Me.ToolStripButton_YoteiSub.Visible = False
        '
        'ToolStripButton_Tori_Sel
        '
        Me.ToolStripButton_Tori_Sel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Tori_Sel.Image = CType(resources.GetObject("ToolStripButton_Tori_Sel.Image"), System.Drawing.Image)
        Me.ToolStripButton_Tori_Sel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Tori_Sel.Name = "ToolStripButton_Tori_Sel"
        Me.ToolStripButton_Tori_Sel.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripButton_Tori_Sel.Text = "取引先選択"
        Me.ToolStripButton_Tori_Sel.Visible = False
        '
        'ToolStripButton_Genba_Sel
        '
        Me.ToolStripButton_Genba_Sel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Genba_Sel.Image = CType(resources.GetObject("ToolStripButton_Genba_Sel.Image"), System.Drawing.Image)
        Me.ToolStripButton_Genba_Sel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Genba_Sel.Name = "ToolStripButton_Genba_Sel"
        Me.ToolStripButton_Genba_Sel.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripButton_Genba_Sel.Text = "現場選択"
        Me.ToolStripButton_Genba_Sel.Visible = False
        '
        'ToolStripButton_Car_Sel
        '
        Me.ToolStripButton_Car_Sel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Car_Sel.Image = CType(resources.GetObject("ToolStripButton_Car_Sel.Image"), System.Drawing.Image)
        Me.ToolStripButton_Car_Sel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Car_Sel.Name = "ToolStripButton_Car_Sel"
        Me.ToolStripButton_Car_Sel.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripButton_Car_Sel.Text = "車両選択"
        Me.ToolStripButton_Car_Sel.Visible = False
        '
        'ToolStripButton_Syain_Sel
        '
        Me.ToolStripButton_Syain_Sel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Syain_Sel.Image = CType(resources.GetObject("ToolStripButton_Syain_Sel.Image"), System.Drawing.Image)
        Me.ToolStripButton_Syain_Sel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Syain_Sel.Name = "ToolStripButton_Syain_Sel"
        Me.ToolStripButton_Syain_Sel.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripButton_Syain_Sel.Text = "社員選択"
        Me.ToolStripButton_Syain_Sel.Visible = False
        '
        'ToolStripButton_Bihin_Sel
        '
        Me.ToolStripButton_Bihin_Sel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Bihin_Sel.Image = CType(resources.GetObject("ToolStripButton_Bihin_Sel.Image"), System.Drawing.Image)
        Me.ToolStripButton_Bihin_Sel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Bihin_Sel.Name = "ToolStripButton_Bihin_Sel"
        Me.ToolStripButton_Bihin_Sel.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripButton_Bihin_Sel.Text = "備品選択"
        Me.ToolStripButton_Bihin_Sel.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Syain
        '
        Me.ToolStripButton_Syain.CheckOnClick = True
        Me.ToolStripButton_Syain.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Syain.Image = CType(resources.GetObject("ToolStripButton_Syain.Image"), System.Drawing.Image)
        Me.ToolStripButton_Syain.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Syain.Name = "ToolStripButton_Syain"
        Me.ToolStripButton_Syain.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton_Syain.Text = "社員"
        '
        'ToolStripButton_Car
        '
        Me.ToolStripButton_Car.CheckOnClick = True
        Me.ToolStripButton_Car.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Car.Image = CType(resources.GetObject("ToolStripButton_Car.Image"), System.Drawing.Image)
        Me.ToolStripButton_Car.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Car.Name = "ToolStripButton_Car"
        Me.ToolStripButton_Car.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton_Car.Text = "車両"
        '
        'ToolStripButton_Bihin
        '
        Me.ToolStripButton_Bihin.CheckOnClick = True
        Me.ToolStripButton_Bihin.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Bihin.Image = CType(resources.GetObject("ToolStripButton_Bihin.Image"), System.Drawing.Image)
        Me.ToolStripButton_Bihin.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Bihin.Name = "ToolStripButton_Bihin"
        Me.ToolStripButton_Bihin.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton_Bihin.Text = "備品"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Kaisya
        '
        Me.ToolStripButton_Kaisya.CheckOnClick = True
        Me.ToolStripButton_Kaisya.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Kaisya.Image = CType(resources.GetObject("ToolStripButton_Kaisya.Image"), System.Drawing.Image)
        Me.ToolStripButton_Kaisya.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Kaisya.Name = "ToolStripButton_Kaisya"
        Me.ToolStripButton_Kaisya.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripButton_Kaisya.Text = "取引先"
        '
        'ToolStripButton_Genba
        '
        Me.ToolStripButton_Genba.CheckOnClick = True
        Me.ToolStripButton_Genba.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Genba.Image = CType(resources.GetObject("ToolStripButton_Genba.Image"), System.Drawing.Image)
        Me.ToolStripButton_Genba.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Genba.Name = "ToolStripButton_Genba"
        Me.ToolStripButton_Genba.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton_Genba.Text = "現場"
        '
        'ToolStripButton_Tantou
        '
        Me.ToolStripButton_Tantou.CheckOnClick = True
        Me.ToolStripButton_Tantou.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Tantou.Image = CType(resources.GetObject("ToolStripButton_Tantou.Image"), System.Drawing.Image)
        Me.ToolStripButton_Tantou.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Tantou.Name = "ToolStripButton_Tantou"
        Me.ToolStripButton_Tantou.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton_Tantou.Text = "担当"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Seikyu
        '
        Me.ToolStripButton_Seikyu.CheckOnClick = True
        Me.ToolStripButton_Seikyu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Seikyu.Image = CType(resources.GetObject("ToolStripButton_Seikyu.Image"), System.Drawing.Image)
        Me.ToolStripButton_Seikyu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Seikyu.Name = "ToolStripButton_Seikyu"
        Me.ToolStripButton_Seikyu.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripButton_Seikyu.Text = "請求書"
        '
        'ToolStripButton_Syohin
        '
        Me.ToolStripButton_Syohin.CheckOnClick = True
        Me.ToolStripButton_Syohin.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Syohin.Image = CType(resources.GetObject("ToolStripButton_Syohin.Image"), System.Drawing.Image)
        Me.ToolStripButton_Syohin.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Syohin.Name = "ToolStripButton_Syohin"
        Me.ToolStripButton_Syohin.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripButton_Syohin.Text = "商品管理"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Num_Inp
        '
        Me.ToolStripButton_Num_Inp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Num_Inp.Image = CType(resources.GetObject("ToolStripButton_Num_Inp.Image"), System.Drawing.Image)
        Me.ToolStripButton_Num_Inp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Num_Inp.Name = "ToolStripButton_Num_Inp"
        Me.ToolStripButton_Num_Inp.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButton_Num_Inp.Text = "　電卓　"
        '
        'ToolStripButton_Web
        '
        Me.ToolStripButton_Web.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Web.Image = CType(resources.GetObject("ToolStripButton_Web.Image"), System.Drawing.Image)
        Me.ToolStripButton_Web.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Web.Name = "ToolStripButton_Web"
        Me.ToolStripButton_Web.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton_Web.Text = "WEB"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'Label_Deb_Size
        '
        Me.Label_Deb_Size.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Deb_Size.AutoSize = True
        Me.Label_Deb_Size.Location = New System.Drawing.Point(856, 699)
        Me.Label_Deb_Size.Name = "Label_Deb_Size"
        Me.Label_Deb_Size.Size = New System.Drawing.Size(35, 12)
        Me.Label_Deb_Size.TabIndex = 5
        Me.Label_Deb_Size.Text = "SIZE："
        '
        'GroupBox_Login
        '
        Me.GroupBox_Login.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox_Login.Controls.Add(Me.Button_Login)
        Me.GroupBox_Login.Controls.Add(Me.TextBox_Login)
        Me.GroupBox_Login.Controls.Add(Me.Label28)
        Me.GroupBox_Login.Location = New System.Drawing.Point(30, 93)
        Me.GroupBox_Login.Name = "GroupBox_Login"
        Me.GroupBox_Login.Size = New System.Drawing.Size(346, 48)
        Me.GroupBox_Login.TabIndex = 1
        Me.GroupBox_Login.TabStop = False
        Me.GroupBox_Login.Text = "パスワードを設定して下さい"
        Me.GroupBox_Login.Visible = False
        '
        'Button_Login
        '
        Me.Button_Login.Location = New System.Drawing.Point(257, 16)
        Me.Button_Login.Name = "Button_Login"
        Me.Button_Login.Size = New System.Drawing.Size(75, 23)
        Me.Button_Login.TabIndex = 2
        Me.Button_Login.Text = "ログイン"
        Me.Button_Login.UseVisualStyleBackColor = True
        '
        'TextBox_Login
        '
        Me.TextBox_Login.BackColor = System.Drawing.Color.White
        Me.TextBox_Login.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox_Login.Location = New System.Drawing.Point(69, 18)
        Me.TextBox_Login.Name = "TextBox_Login"
        Me.TextBox_Login.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_Login.Size = New System.Drawing.Size(181, 19)
        Me.TextBox_Login.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 12)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "パスワード"
        '
        'Form_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 716)
        Me.Controls.Add(Me.GroupBox_Login)
        Me.Controls.Add(Me.Label_Deb_Size)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form_Main"
        Me.Text = "ばんわり番長"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox_Login.ResumeLayout(False)
        Me.GroupBox_Login.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Main_ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton_Syain As System.Windows.Forms.ToolStripButton
    Friend WithEvents データバックアップ復元ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 環境設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ダイレクトメニュー表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 初期ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 台帳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 取引先ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 社員ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 集計ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents スキル設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 備品設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 日程表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_Kaisya As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Genba As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Tantou As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Yotei As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Car As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WEB表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Car_Mst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SQLテストToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_Bihin As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Seikyu As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_Status As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Syohin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_Syohin As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_YoteiSub As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Num_Inp As System.Windows.Forms.ToolStripButton
    Friend WithEvents DBデバッグToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_Web As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Tori_Sel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Genba_Sel As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_Deb_Size As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem_DM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_Car_Sel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Syain_Sel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Bihin_Sel As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox_Login As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Login As System.Windows.Forms.Button
    Friend WithEvents TextBox_Login As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バックアップToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 復元ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 電卓ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEB表示住所路線ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem

End Class
