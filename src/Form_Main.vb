''' <summary>
''' Serves as the MDI parent window that opens, reuses and tears down the program's child forms, and
''' manages the Access database file behind them. Each child form lives in a public field; the open
''' methods replace a disposed instance, attach it to this window, restore its size, show and
''' activate it, and several pass a mode and code on to the child's Form_Init. Public strings such
''' as TSel_MOTO_F and the N_SUB_* group are set before the matching window is created or brought
''' forward. Load runs the start-up routines, opens the database and locks the menus behind a login
''' when a password is set. Closing disposes the children, deletes unlinked rows, commits, closes
''' the connection and can copy the file to the backup folder, while the backup, restore and
''' new-database items close the connection, swap PRIVIVEX.mdb on disk and open it again.
''' </summary>
Public Class Form_Main
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' These five f-prefixed strings start as Nothing. FData_Init sets all of them to empty
    ''' strings, and no other code in this file assigns them; Genba_Form_Open has a parameter named
    ''' fTori_Code that hides this field inside that method.
    ''' </summary>
    Public fWin_Open_Mode As String
    Public fTori_Code As String
    ''' <summary>
    ''' Each child form field is filled once, when Form_Main is constructed. Closing a form shown
    ''' with Show disposes it, so each open method checks IsDisposed and builds a replacement. A
    ''' form that was only hidden is reused and keeps whatever state it had.
    ''' </summary>
    Public MDIChildToriSaki As New Form_TorihikiSaki
    Public MDIChildTantou As New Form_Tantou
    ''' <summary>
    ''' Holds the fMode last passed to Torihiki_SEL_Open. It is assigned before the selection window
    ''' is created or activated.
    ''' </summary>
    Public TSel_MOTO_F As String
    Public MDIChild_Torihiki_Sel As New Form_N_Torihiki_Sel
    Public fGen_Code As String
    Public MDIChildGenba As New Form_Genba_Mst
    Public MDIChild_Genba_Sel As New Form_N_Genba_Sel
    Public fSya_Code As String
    Public fYotei_Day As String
    Public MDIChildSyain As New Form_SYAIN
    Public MDIChild_Syain_Sel As New Form_N_Syain_Sel
    Public MDIChild_Car As New Form_Car
    Public MDIChild_Car_Sel As New Form_N_Car_Sel
    Public MDIChild_Bihin As New Form_Bihin
    Public MDIChild_Bihin_Sel As New Form_N_Bihin_Sel
    Public MDIChildNitei As New Form_NITEI
    Public MDIChild_N_Sub As New Form_NITEI_Sub
    ''' <summary>
    ''' The N_SUB_* strings carry the request for MDIChild_N_Sub. N_Yotei_SEL_Open writes
    ''' N_SUB_SelMode, N_SUB_openMode and N_SUB_nCode on every call, and N_SUB_nDay only in 追加 mode.
    ''' </summary>
    Public N_SUB_openMode As String
    Public N_SUB_SelMode As String
    Public N_SUB_nCode As String
    Public N_SUB_sCode As String
    Public N_SUB_cCode As String
    Public N_SUB_bCode As String
    Public N_SUB_oCode As String
    Public N_SUB_nDay As String
    Public MDIChild_Seikyu As New Form_Seikyu_Sel
    Public fWeb_Url As String
    Public MDIChildWeb As New Form_WEB_VIEW
    Public MDIChildMsg As New Form_Msg
    Public MDIChild_St As New Form_Status
    Public MDIChild_Syohin As New Form_Syohin

    Public MDIChild_Num_Inp As New Form_Num_Inp
    ''' <summary>
    ''' When devFlg is empty, the open methods that test it make the child an MDI child of this
    ''' window; any other value leaves those children as separate top-level windows. The selection
    ''' forms, MDIChild_N_Sub, MDIChild_Syohin and MDIChild_St are attached without this test.
    ''' </summary>
    Private devFlg As String = ""
    ''' <summary>
    ''' Shutdown runs in a fixed order: the window layout is saved and Jisya_Data_Set runs first,
    ''' then the listed children are closed and disposed, then the cleanup deletes run and are
    ''' committed before the connection is closed and the file copied.
    ''' </summary>
    Private Sub Form_Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim SQL As String
        Call WIN_SAVE(Me)
        Call Jisya_Data_Set()
        ' Each block follows the same rule: skip a child the user already closed, call Close only
        ' on a visible one so its own closing events run, then Dispose so that a hidden but live
        ' instance is released as well.
        If MDIChild_Car.IsDisposed = False Then
            If MDIChild_Car.Visible = True Then
                MDIChild_Car.Close()
            End If
            MDIChild_Car.Dispose()
        End If
        If MDIChild_Car_Sel.IsDisposed = False Then
            If MDIChild_Car_Sel.Visible = True Then
                MDIChild_Car_Sel.Close()
            End If
            MDIChild_Car_Sel.Dispose()
        End If
        If MDIChildSyain.IsDisposed = False Then
            If MDIChildSyain.Visible = True Then
                MDIChildSyain.Close()
            End If
            MDIChildSyain.Dispose()
        End If
        If MDIChild_Bihin.IsDisposed = False Then
            If MDIChild_Bihin.Visible = True Then
                MDIChild_Bihin.Close()
            End If
            MDIChild_Bihin.Dispose()
        End If
        If MDIChildToriSaki.IsDisposed = False Then
            If MDIChildToriSaki.Visible = True Then
                MDIChildToriSaki.Close()
            End If
            MDIChildToriSaki.Dispose()
        End If
        If MDIChild_Torihiki_Sel.IsDisposed = False Then
            If MDIChild_Torihiki_Sel.Visible = True Then
                MDIChild_Torihiki_Sel.Close()
            End If
            MDIChild_Torihiki_Sel.Dispose()
        End If
        If MDIChildGenba.IsDisposed = False Then
            If MDIChildGenba.Visible = True Then
                MDIChildGenba.Close()
            End If
            MDIChildGenba.Dispose()
        End If
        If MDIChild_Genba_Sel.IsDisposed = False Then
            If MDIChild_Genba_Sel.Visible = True Then
                MDIChild_Genba_Sel.Close()
            End If
            MDIChild_Genba_Sel.Dispose()
        End If
        If MDIChildTantou.IsDisposed = False Then
            If MDIChildTantou.Visible = True Then
                MDIChildTantou.Close()
            End If
            MDIChildTantou.Dispose()
        End If
        If MDIChild_Syohin.IsDisposed = False Then
            If MDIChild_Syohin.Visible = True Then
                MDIChild_Syohin.Close()
            End If
            MDIChild_Syohin.Dispose()
        End If
        If MDIChildNitei.IsDisposed = False Then
            If MDIChildNitei.Visible = True Then
                MDIChildNitei.Close()
            End If
            MDIChildNitei.Dispose()
        End If
        If MDIChild_N_Sub.IsDisposed = False Then
            If MDIChild_N_Sub.Visible = True Then
                MDIChild_N_Sub.Close()
            End If
            MDIChild_N_Sub.Dispose()
        End If
        If MDIChild_Num_Inp.IsDisposed = False Then
            If MDIChild_Num_Inp.Visible = True Then
                MDIChild_Num_Inp.Close()
            End If
            MDIChild_Num_Inp.Dispose()
        End If
        If MDIChildWeb.IsDisposed = False Then
            If MDIChildWeb.Visible = True Then
                MDIChildWeb.Close()
            End If
            MDIChildWeb.Dispose()
        End If
        ' These deletes remove rows that have no NITEI_CODE and no remark. In J_CAR_YOTEI and
        ' J_SYAIN_YOTEI, only rows with SY_YOTEI_FLG1 True qualify; in J_BIHIN_MOVE, any row whose
        ' NITEI_CODE and BIKOU are both Null goes. A column holding an empty string rather than
        ' Null keeps its row, because Is Null does not match an empty string.
        SQL = "DELETE FROM J_CAR_YOTEI WHERE NITEI_CODE Is Null And SY_DAY_BIKOU Is Null And SY_YOTEI_FLG1=True"
        Call Access_Execute(SQL)
        SQL = "DELETE FROM J_SYAIN_YOTEI WHERE NITEI_CODE Is Null And SY_DAY_BIKOU Is Null And SY_YOTEI_FLG1=True"
        Call Access_Execute(SQL)
        SQL = "DELETE FROM J_BIHIN_MOVE WHERE NITEI_CODE Is Null And BIKOU Is Null"
        Call Access_Execute(SQL)
        Call Access_Commit()
        Call Access_Close()
        ' The backup copy is made only after the commit and close, so it holds the rows as cleaned
        ' above. An existing PRIVIVEX-BAK.mdb is deleted first, because CopyFile without overwrite
        ' fails if the target already exists.
        If DB_BAK_FLG = True Then
            If My.Computer.FileSystem.FileExists(BackUpPath & "\" & "PRIVIVEX-BAK.mdb") = True Then
                My.Computer.FileSystem.DeleteFile(BackUpPath & "\" & "PRIVIVEX-BAK.mdb")
            End If
            My.Computer.FileSystem.CopyFile(CurPath & "\" & "PRIVIVEX.mdb", BackUpPath & "\" & "PRIVIVEX-BAK.mdb")
        End If
        ' Cancel is set to False, so the window closes once every step above has run without an
        ' exception.
        e.Cancel = False

    End Sub


    ''' <summary>
    ''' BAN_SYSTEM_INIT runs before Access_Open, so it runs without the connection; Jisya_Data_Set
    ''' and BAN_PASS_CHK run after it, with the connection open.
    ''' </summary>
    Private Sub Form_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call BAN_SYSTEM_INIT()
        Call Access_Open()
        ' The devFlg suffix is added to the designer title here, but later in this handler the
        ' whole title is replaced by the version text.
        Me.Text = Me.Text + " " + devFlg
        Call WIN_LOAD(Me)

        'メニュー固定を統一
        ToolStripButton_YoteiSub.Visible = False
        ToolStripButton_Yotei.Checked = False
        Call Jisya_Data_Set()
        Call BAN_PASS_CHK()
        ' The bracketed part of the title joins PG_Ver and DB_Ver with " - ". It is read after
        ' BAN_PASS_CHK has run.
        Me.Text = "ばんわり番長　[" & PG_Ver & " - " & DB_Ver & "]"
        ' With a nonempty LOGIN_Pass, the toolbar and menu are hidden and only the login group is
        ' shown, so no window can be opened until Button_Login gets a match. With an empty
        ' LOGIN_Pass, this block is skipped and the three controls keep their designer visibility.
        If LOGIN_Pass <> "" Then
            GroupBox_Login.Visible = True
            ToolStrip1.Visible = False
            MenuStrip1.Visible = False
        End If
        ' When OnceClick_Flg is "ON", the SQL test, DB debug and DM items and the size label are
        ' hidden. Form_Main_SizeChanged tests the same flag and then stops updating the label.
        If OnceClick_Flg = "ON" Then
            SQLテストToolStripMenuItem.Visible = False
            DBデバッグToolStripMenuItem.Visible = False
            ToolStripMenuItem_DM.Visible = False
            Label_Deb_Size.Visible = False
        End If


    End Sub

    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 利用者設定ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Main_ToolStripStatusLabel.Text = "暗証番号を設定します。"
    End Sub

    ''' <summary>
    ''' These MouseEnter handlers write a one-line description of the menu item into the status bar
    ''' label. The text stays there until another handler replaces it.
    ''' </summary>
    Private Sub データバックアップ復元ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles データバックアップ復元ToolStripMenuItem.MouseEnter
        Main_ToolStripStatusLabel.Text = "データのバックアップ、及びバックアップデータを戻す処理を行います。"
    End Sub

    Private Sub データ削除ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Main_ToolStripStatusLabel.Text = "現在選択されているデ－タファイルをすべて削除します。"
    End Sub

    Private Sub 環境設定ToolStripMenuItem_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 環境設定ToolStripMenuItem.MouseEnter
        Main_ToolStripStatusLabel.Text = "表示フォント、ツールバー、ステータスバーなどの設定を行います。"
    End Sub

    Private Sub ダイレクトメニュー表示ToolStripMenuItem_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ダイレクトメニュー表示ToolStripMenuItem.MouseEnter
        Main_ToolStripStatusLabel.Text = "ダイレクトメニューの表示/非表示を切り替えます。"
    End Sub

    Private Sub 終了ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.MouseEnter
        Main_ToolStripStatusLabel.Text = "番割くんを終了します。"
    End Sub

    ''' <summary>
    ''' Clears the five shared f-prefixed fields to empty strings in one call.
    ''' </summary>
    Public Sub FData_Init()
        fWin_Open_Mode = ""
        fTori_Code = ""
        fGen_Code = ""
        fSya_Code = ""
        fYotei_Day = ""
    End Sub

    ''' <summary>
    ''' A new Form_J_SET is created on each click instead of a reused field, so repeated clicks open
    ''' separate windows.
    ''' </summary>
    Private Sub 環境設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 環境設定ToolStripMenuItem.Click
        Dim A_Form As Form_J_SET
        A_Form = New Form_J_SET
        If devFlg = "" Then
            A_Form.MdiParent = Me
        End If
        A_Form.Show()
    End Sub
    ''' <summary>
    ''' Opens the MDIChildSyain window and is the model for the other open methods. A nonempty fMode
    ''' is passed with fCode to its Form_Init after the window is visible; the menu and toolbar pass
    ''' "" and "", which only bring the window forward.
    ''' </summary>
    Public Sub SYAIN_OPEN(ByVal fMode As String, ByVal fCode As String)
        ' A user-closed window is disposed, so a new instance is created and shown; a hidden but
        ' live instance skips this and is reused as it is.
        If MDIChildSyain.IsDisposed = True Then
            MDIChildSyain = New Form_SYAIN
            MDIChildSyain.Show()
        End If
        If devFlg = "" Then
            MDIChildSyain.MdiParent = Me
        End If
        ' Resetting WindowState restores a minimised or maximised window before it is made visible
        ' and activated.
        MDIChildSyain.WindowState = FormWindowState.Normal
        MDIChildSyain.Visible = True
        MDIChildSyain.Activate()
        If fMode <> "" Then
            MDIChildSyain.Form_Init(fMode, fCode)
        End If

    End Sub

    Private Sub 社員ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 社員ToolStripMenuItem.Click
        Call SYAIN_OPEN("", "")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Syain.Click
        Call SYAIN_OPEN("", "")
        ' The toolbar button is marked checked after the window opens. Right-clicking hides the
        ' window but leaves Checked as it is.
        If ToolStripButton_Syain.Checked = False Then ToolStripButton_Syain.Checked = True
    End Sub

    ''' <summary>
    ''' A right click hides the window instead of closing it, so the instance and its contents
    ''' survive and the next SYAIN_OPEN reuses them.
    ''' </summary>
    Private Sub ToolStripButton_Syain_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Syain.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChildSyain.IsDisposed = False Then
                MDIChildSyain.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same reuse-and-show steps as SYAIN_OPEN, applied to MDIChild_Car; a nonempty fMode is passed
    ''' with fCode to its Form_Init.
    ''' </summary>
    Public Sub C_Yotei_Open(ByVal fMode As String, ByVal fCode As String)
        If MDIChild_Car.IsDisposed = True Then
            MDIChild_Car = New Form_Car
            MDIChild_Car.Show()
        End If
        If devFlg = "" Then
            MDIChild_Car.MdiParent = Me
        End If
        MDIChild_Car.WindowState = FormWindowState.Normal
        MDIChild_Car.Visible = True
        MDIChild_Car.Activate()
        If fMode <> "" Then
            MDIChild_Car.Form_Init(fMode, fCode)
        End If

    End Sub

    Private Sub ToolStripMenuItem_Car_Mst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Car_Mst.Click
        Call C_Yotei_Open("", "")
    End Sub

    Private Sub ToolStripButton_Car_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Car.Click
        Call C_Yotei_Open("", "")
        If ToolStripButton_Car.Checked = False Then ToolStripButton_Car.Checked = True
    End Sub

    Private Sub ToolStripButton_Car_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Car.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChild_Car.IsDisposed = False Then
                MDIChild_Car.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same reuse-and-show steps as SYAIN_OPEN, applied to MDIChild_Bihin.
    ''' </summary>
    Public Sub Bihin_Open(ByVal fMode As String, ByVal fCode As String)
        If MDIChild_Bihin.IsDisposed = True Then
            MDIChild_Bihin = New Form_Bihin
            MDIChild_Bihin.Show()
        End If
        If devFlg = "" Then
            MDIChild_Bihin.MdiParent = Me
        End If
        MDIChild_Bihin.WindowState = FormWindowState.Normal
        MDIChild_Bihin.Visible = True
        MDIChild_Bihin.Activate()
        If fMode <> "" Then
            MDIChild_Bihin.Form_Init(fMode, fCode)
        End If

    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Call Bihin_Open("", "")
    End Sub

    Private Sub ToolStripButton_Bihin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Bihin.Click
        Call Bihin_Open("", "")
        If ToolStripButton_Bihin.Checked = False Then ToolStripButton_Bihin.Checked = True
    End Sub


    Private Sub ToolStripButton_Bihin_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Bihin.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChild_Bihin.IsDisposed = False Then
                MDIChild_Bihin.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same reuse-and-show steps as SYAIN_OPEN, applied to MDIChildToriSaki.
    ''' </summary>
    Public Sub Kaisya_Open(ByVal fMode As String, ByVal fCode As String)
        If MDIChildToriSaki.IsDisposed = True Then
            MDIChildToriSaki = New Form_TorihikiSaki
            MDIChildToriSaki.Show()
        End If
        If devFlg = "" Then
            MDIChildToriSaki.MdiParent = Me
        End If
        MDIChildToriSaki.WindowState = FormWindowState.Normal
        MDIChildToriSaki.Visible = True
        MDIChildToriSaki.Activate()
        If fMode <> "" Then
            MDIChildToriSaki.Form_Init(fMode, fCode)
        End If

    End Sub

    Private Sub 取引先ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 取引先ToolStripMenuItem.Click
        Call Kaisya_Open("", "")
    End Sub

    Private Sub ToolStripButton_Kaisya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Kaisya.Click
        Call Kaisya_Open("", "")
        If ToolStripButton_Kaisya.Checked = False Then ToolStripButton_Kaisya.Checked = True
    End Sub

    Private Sub ToolStripButton_Kaisya_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Kaisya.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChildToriSaki.IsDisposed = False Then
                MDIChildToriSaki.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as SYAIN_OPEN, but a new instance is not shown at once; setting Visible to True
    ''' below shows it. Form_Init receives the mode plus two codes, and here fTori_Code is the
    ''' parameter, not the public field of the same name.
    ''' </summary>
    Public Sub Genba_Form_Open(ByVal fMode As String, ByVal fTori_Code As String, ByVal fGenba_Code As String)
        If MDIChildGenba.IsDisposed = True Then
            MDIChildGenba = New Form_Genba_Mst
        End If
        If devFlg = "" Then
            MDIChildGenba.MdiParent = Me
        End If
        MDIChildGenba.WindowState = FormWindowState.Normal
        MDIChildGenba.Visible = True
        MDIChildGenba.Activate()
        If fMode <> "" Then
            MDIChildGenba.Form_Init(fMode, fTori_Code, fGenba_Code)
        End If
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Call Genba_Form_Open("", "", "")
    End Sub

    Private Sub ToolStripButton_Genba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Genba.Click
        Call Genba_Form_Open("", "", "")
        If ToolStripButton_Genba.Checked = False Then ToolStripButton_Genba.Checked = True
    End Sub

    Private Sub ToolStripButton_Genba_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Genba.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChildGenba.IsDisposed = False Then
                MDIChildGenba.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as SYAIN_OPEN, with a third argument fName that is passed on to Form_Init
    ''' together with fMode and fCode.
    ''' </summary>
    Public Sub TANTOU_Open(ByVal fMode As String, ByVal fCode As String, ByVal fName As String)
        If MDIChildTantou.IsDisposed = True Then
            MDIChildTantou = New Form_Tantou
            MDIChildTantou.Show()
        End If
        If devFlg = "" Then
            MDIChildTantou.MdiParent = Me
        End If
        MDIChildTantou.WindowState = FormWindowState.Normal
        MDIChildTantou.Visible = True
        MDIChildTantou.Activate()
        If fMode <> "" Then
            MDIChildTantou.Form_Init(fMode, fCode, fName)
        End If

    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Call TANTOU_Open("", "", "")
    End Sub

    Private Sub ToolStripButton_Tantou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Tantou.Click
        Call TANTOU_Open("", "", "")
        If ToolStripButton_Tantou.Checked = False Then ToolStripButton_Tantou.Checked = True
    End Sub

    Private Sub ToolStripButton_Tantou_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Tantou.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChildTantou.IsDisposed = False Then
                MDIChildTantou.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reuses or rebuilds MDIChild_Syohin and brings it forward. MdiParent is set without the
    ''' devFlg test, so this window is an MDI child whatever devFlg holds.
    ''' </summary>
    Public Sub SYOHIN_OPEN(ByVal fMode As String, ByVal fCode As String)
        If MDIChild_Syohin.IsDisposed = True Then
            MDIChild_Syohin = New Form_Syohin
            MDIChild_Syohin.Show()
        End If
        MDIChild_Syohin.MdiParent = Me
        MDIChild_Syohin.WindowState = FormWindowState.Normal
        MDIChild_Syohin.Visible = True
        MDIChild_Syohin.Activate()
        If fMode <> "" Then

        End If
    End Sub

    Private Sub ToolStripMenuItem_Syohin_Click_1(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Syohin.Click
        Call SYOHIN_OPEN("", "")
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As Object, e As System.EventArgs) Handles ToolStripButton_Syohin.Click
        Call SYOHIN_OPEN("", "")
        If ToolStripButton_Syohin.Checked = False Then ToolStripButton_Syohin.Checked = True
    End Sub

    Private Sub ToolStripButton_Syohin_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Syohin.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChild_Syohin.IsDisposed = False Then
                MDIChild_Syohin.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reuse-and-show only; no mode or code is passed to the window.
    ''' </summary>
    Private Sub T_Seikyu_Open()
        If MDIChild_Seikyu.IsDisposed = True Then
            MDIChild_Seikyu = New Form_Seikyu_Sel
            MDIChild_Seikyu.Show()
        End If
        If devFlg = "" Then
            MDIChild_Seikyu.MdiParent = Me
        End If
        MDIChild_Seikyu.WindowState = FormWindowState.Normal
        MDIChild_Seikyu.Visible = True
        MDIChild_Seikyu.Activate()

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Call T_Seikyu_Open()
    End Sub

    Private Sub ToolStripButton_Seikyu_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton_Seikyu.Click
        Call T_Seikyu_Open()
        If ToolStripButton_Seikyu.Checked = False Then ToolStripButton_Seikyu.Checked = True
    End Sub

    Private Sub ToolStripButton_Seikyu_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Seikyu.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChild_Seikyu.IsDisposed = False Then
                MDIChild_Seikyu.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reuse-and-show only, for MDIChildNitei; no mode or code is passed.
    ''' </summary>
    Private Sub Yotei_Open()
        If MDIChildNitei.IsDisposed = True Then
            MDIChildNitei = New Form_NITEI
            MDIChildNitei.Show()
        End If
        If devFlg = "" Then
            MDIChildNitei.MdiParent = Me
        End If
        MDIChildNitei.WindowState = FormWindowState.Normal
        MDIChildNitei.Visible = True
        MDIChildNitei.Activate()

    End Sub
    Private Sub 日程表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日程表ToolStripMenuItem.Click
        Call Yotei_Open()
    End Sub

    Private Sub ToolStripButton_Yotei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Yotei.Click
        Call Yotei_Open()
        If ToolStripButton_Yotei.Checked = False Then ToolStripButton_Yotei.Checked = True
    End Sub

    Private Sub ToolStripButton_Yotei_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Yotei.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChildNitei.IsDisposed = False Then
                MDIChildNitei.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Records where the request came from, the mode and the code in the N_SUB_* fields before the
    ''' detail window is rebuilt, so the new instance is constructed after they are set.
    ''' </summary>
    Public Sub N_Yotei_SEL_Open(ByVal oPlace As String, ByVal oMode As String, ByVal oCode As String, ByVal oDay As String)
        N_SUB_SelMode = oPlace
        N_SUB_openMode = oMode
        N_SUB_nCode = oCode
        ' An open detail window is closed first, which disposes it; the IsDisposed test below then
        ' builds a fresh instance, so the window is not simply reused with its old contents.
        If MDIChild_N_Sub.IsDisposed = False Then
            MDIChild_N_Sub.Close()
        End If
        ' In 追加 mode, the code is cleared and the day taken from oDay. For example, mode 追加 with
        ' oCode "N5" leaves N_SUB_nCode "" and N_SUB_nDay set to oDay; any other mode keeps
        ' N_SUB_nCode "N5" and leaves N_SUB_nDay as the previous call set it.
        If oMode = "追加" Then
            N_SUB_nCode = ""
            N_SUB_nDay = oDay
        End If
        If MDIChild_N_Sub.IsDisposed = True Then
            MDIChild_N_Sub = New Form_NITEI_Sub
        End If
        MDIChild_N_Sub.MdiParent = Me
        MDIChild_N_Sub.WindowState = FormWindowState.Normal
        MDIChild_N_Sub.Show()
        MDIChild_N_Sub.Activate()
    End Sub
    ''' <summary>
    ''' Activates whatever instance MDIChild_N_Sub holds. It does not create one, so the window it
    ''' brings forward is the one N_Yotei_SEL_Open last built.
    ''' </summary>
    Private Sub YoteiSub_Sel()
        MDIChild_N_Sub.Activate()
    End Sub

    Private Sub ToolStripButton_YoteiSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_YoteiSub.Click
        Call YoteiSub_Sel()
        If ToolStripButton_YoteiSub.Checked = False Then ToolStripButton_YoteiSub.Checked = True
    End Sub

    ''' <summary>
    ''' A right click only shows a message; this detail window is not hidden or closed from the
    ''' toolbar.
    ''' </summary>
    Private Sub ToolStripButton_YoteiSub_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_YoteiSub.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("日程表の詳細は右クリックでは閉じられません！")
        End If
    End Sub
    ''' <summary>
    ''' Stores fMode in TSel_MOTO_F, then reuses or rebuilds the selection window and brings it
    ''' forward. MdiParent is set without the devFlg test.
    ''' </summary>
    Public Sub Torihiki_SEL_Open(ByVal fMode As String)
        TSel_MOTO_F = fMode
        If MDIChild_Torihiki_Sel.IsDisposed = True Then
            MDIChild_Torihiki_Sel = New Form_N_Torihiki_Sel
            MDIChild_Torihiki_Sel.Show()
        End If
        MDIChild_Torihiki_Sel.MdiParent = Me
        MDIChild_Torihiki_Sel.WindowState = FormWindowState.Normal
        MDIChild_Torihiki_Sel.Visible = True
        MDIChild_Torihiki_Sel.Activate()
    End Sub
    ''' <summary>
    ''' The toolbar button only activates the current selection window; creating it is left to
    ''' Torihiki_SEL_Open.
    ''' </summary>
    Private Sub ToolStripButton_Tori_Sel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton_Tori_Sel.Click
        MDIChild_Torihiki_Sel.Activate()
    End Sub

    ''' <summary>
    ''' A right click closes and so disposes the selection window, unlike the master windows, whose
    ''' right click only hides them. The next Torihiki_SEL_Open therefore builds a fresh instance.
    ''' </summary>
    Private Sub ToolStripButton_Tori_Sel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Tori_Sel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MDIChild_Torihiki_Sel.Close()
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Torihiki_SEL_Open, without a mode field. Its toolbar handlers below activate
    ''' it on a left click and close it on a right click.
    ''' </summary>
    Public Sub Genba_SEL_Open()
        If MDIChild_Genba_Sel.IsDisposed = True Then
            MDIChild_Genba_Sel = New Form_N_Genba_Sel
            MDIChild_Genba_Sel.Show()
        End If
        MDIChild_Genba_Sel.MdiParent = Me
        MDIChild_Genba_Sel.WindowState = FormWindowState.Normal
        MDIChild_Genba_Sel.Visible = True
        MDIChild_Genba_Sel.Activate()
    End Sub
    Private Sub ToolStripButton_Genba_Sel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton_Genba_Sel.Click
        MDIChild_Genba_Sel.Activate()
    End Sub


    Private Sub ToolStripButton_Genba_Sel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Genba_Sel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MDIChild_Genba_Sel.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Genba_SEL_Open, applied to MDIChild_Car_Sel.
    ''' </summary>
    Public Sub Car_SEL_Open()
        If MDIChild_Car_Sel.IsDisposed = True Then
            MDIChild_Car_Sel = New Form_N_Car_Sel
            MDIChild_Car_Sel.Show()
        End If
        MDIChild_Car_Sel.MdiParent = Me
        MDIChild_Car_Sel.WindowState = FormWindowState.Normal
        MDIChild_Car_Sel.Visible = True
        MDIChild_Car_Sel.Activate()
    End Sub
    Private Sub ToolStripButton_Car_Sel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton_Car_Sel.Click
        MDIChild_Car_Sel.Activate()
    End Sub

    Private Sub ToolStripButton_Car_Sel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Car_Sel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MDIChild_Car_Sel.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Genba_SEL_Open, applied to MDIChild_Syain_Sel.
    ''' </summary>
    Public Sub Syain_SEL_Open()
        If MDIChild_Syain_Sel.IsDisposed = True Then
            MDIChild_Syain_Sel = New Form_N_Syain_Sel
            MDIChild_Syain_Sel.Show()
        End If
        MDIChild_Syain_Sel.MdiParent = Me
        MDIChild_Syain_Sel.WindowState = FormWindowState.Normal
        MDIChild_Syain_Sel.Visible = True
        MDIChild_Syain_Sel.Activate()
    End Sub
    Private Sub ToolStripButton_Syain_Sel_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton_Syain_Sel.Click
        MDIChild_Syain_Sel.Activate()
    End Sub

    Private Sub ToolStripButton_Syain_Sel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Syain_Sel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MDIChild_Syain_Sel.Close()
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Genba_SEL_Open, applied to MDIChild_Bihin_Sel.
    ''' </summary>
    Public Sub Bihin_SEL_Open()
        If MDIChild_Bihin_Sel.IsDisposed = True Then
            MDIChild_Bihin_Sel = New Form_N_Bihin_Sel
            MDIChild_Bihin_Sel.Show()
        End If
        MDIChild_Bihin_Sel.MdiParent = Me
        MDIChild_Bihin_Sel.WindowState = FormWindowState.Normal
        MDIChild_Bihin_Sel.Visible = True
        MDIChild_Bihin_Sel.Activate()
    End Sub
    Private Sub ToolStripButton_Bihin_Sel_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton_Bihin_Sel.Click
        MDIChild_Bihin_Sel.Activate()
    End Sub

    Private Sub ToolStripButton_Bihin_Sel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Bihin_Sel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MDIChild_Bihin_Sel.Close()
        End If
    End Sub
    ''' <summary>
    ''' Reuse-and-show for MDIChild_Num_Inp, with the devFlg test like the master windows.
    ''' </summary>
    Private Sub Num_Inp_Open()
        If MDIChild_Num_Inp.IsDisposed = True Then
            MDIChild_Num_Inp = New Form_Num_Inp
            MDIChild_Num_Inp.Show()
        End If
        If devFlg = "" Then
            MDIChild_Num_Inp.MdiParent = Me
        End If
        MDIChild_Num_Inp.WindowState = FormWindowState.Normal
        MDIChild_Num_Inp.Visible = True
        MDIChild_Num_Inp.Activate()
    End Sub
    ''' <summary>
    ''' One handler serves the toolbar button and two menu items, so the toolbar button is marked
    ''' checked even when the window was opened from a menu.
    ''' </summary>
    Private Sub ToolStripButton_Num_Inp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Num_Inp.Click, 電卓ToolStripMenuItem.Click, ToolStripMenuItem8.Click
        Call Num_Inp_Open()
        If ToolStripButton_Num_Inp.Checked = False Then ToolStripButton_Num_Inp.Checked = True
    End Sub

    Private Sub ToolStripButton_Num_Inp_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Num_Inp.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChild_Num_Inp.IsDisposed = False Then
                MDIChild_Num_Inp.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' A new Form_DM is created on each click and has no MdiParent, so it opens as a separate
    ''' top-level window.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_DM.Click
        Dim A_Form As Form_DM
        A_Form = New Form_DM
        A_Form.Show()

    End Sub
    ''' <summary>
    ''' Reuses or rebuilds the web window, calling Show instead of setting Visible. WindowState is
    ''' not reset here, unlike the other open methods.
    ''' </summary>
    Private Sub WEB_Open()
        If MDIChildWeb.IsDisposed = True Then
            MDIChildWeb = New Form_WEB_VIEW
        End If
        If devFlg = "" Then
            MDIChildWeb.MdiParent = Me
        End If
        MDIChildWeb.Show()
        MDIChildWeb.Activate()
    End Sub

    ''' <summary>
    ''' Serves both the toolbar button and the WEB表示住所路線 menu item.
    ''' </summary>
    Private Sub ToolStripButton_Web_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton_Web.Click, WEB表示住所路線ToolStripMenuItem.Click
        Call WEB_Open()
        If ToolStripButton_Web.Checked = False Then
        End If
    End Sub
    Private Sub WEB表示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WEB表示ToolStripMenuItem.Click
        Call WEB_Open()
        If ToolStripButton_Web.Checked = False Then
        End If
    End Sub

    ''' <summary>
    ''' A right click hides the web window, keeping the instance for the next WEB_Open.
    ''' </summary>
    Private Sub ToolStripButton_Web_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripButton_Web.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If MDIChildWeb.IsDisposed = False Then
                MDIChildWeb.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reuses or rebuilds MDIChild_St and shows it as an MDI child, without the devFlg test; there
    ''' is no toolbar button for it.
    ''' </summary>
    Private Sub ToolStripMenuItem_Status_Click_1(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Status.Click
        If MDIChild_St.IsDisposed = True Then
            MDIChild_St = New Form_Status
        End If
        MDIChild_St.MdiParent = Me
        MDIChild_St.Show()
        MDIChild_St.Activate()
    End Sub

    ''' <summary>
    ''' Each click creates a new top-level Form_SqlTest; this item is hidden when OnceClick_Flg is
    ''' "ON".
    ''' </summary>
    Private Sub SQLテストToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SQLテストToolStripMenuItem.Click
        Dim A_Form As Form_SqlTest
        A_Form = New Form_SqlTest
        A_Form.Show()
        A_Form.Activate()
    End Sub

    ''' <summary>
    ''' Each click creates a new top-level Form_Debag; this item is also hidden when OnceClick_Flg
    ''' is "ON".
    ''' </summary>
    Private Sub DBデバッグToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles DBデバッグToolStripMenuItem.Click
        Dim A_Form As Form_Debag
        A_Form = New Form_Debag
        A_Form.Show()
        A_Form.Activate()

    End Sub


    Private Sub Form_Main_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        If OnceClick_Flg <> "ON" Then    '一度こっきりデバッグの時はサイズ表示しない
            ' The label shows the outer window size, so a window 1024 wide and 768 high shows
            ' "SIZE:1024×768".
            Label_Deb_Size.Text = "SIZE:" & Me.Size.Width & "×" & Me.Size.Height
        End If
    End Sub

    ''' <summary>
    ''' The typed text must equal LOGIN_Pass for the toolbar and menu to be shown and the login
    ''' group hidden. On a mismatch, only a message appears; the controls stay locked and the user
    ''' may try again.
    ''' </summary>
    Private Sub Button_Login_Click(sender As System.Object, e As System.EventArgs) Handles Button_Login.Click
        If LOGIN_Pass = TextBox_Login.Text Then
            GroupBox_Login.Visible = False
            ToolStrip1.Visible = True
            MenuStrip1.Visible = True
        Else
            MsgBox("パスワードが違います！")
            Exit Sub
        End If
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        ' AboutBox is used through its Visual Basic default instance, so repeated clicks show the
        ' same window until it is closed.
        AboutBox.MdiParent = Me
        AboutBox.Show()

    End Sub

    ''' <summary>
    ''' Order matters here. The connection is closed and the current file backed up before
    ''' PRIVIVEX.mdb is deleted. The empty database is copied from PRIVIVEX-MST.mdb in the backup
    ''' folder, not the working folder, and the connection is opened again at the end.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Any answer but Yes leaves before the connection or any file is touched.
        If MsgBox("現状のデータをバックアップし、空のデータベースを新規で作成します。" & vbCrLf & "よろしいですか？", vbYesNo) <> vbYes Then
            Exit Sub
        End If
        ' The connection is closed before the copy and delete, so the file is not held open by
        ' this program while it is replaced.
        Call Access_Close()
        Call Db_Bak_Copy()

        My.Computer.FileSystem.DeleteFile(CurPath & "\" & "PRIVIVEX.mdb")
        My.Computer.FileSystem.CopyFile(BackUpPath & "\" & "PRIVIVEX-MST.mdb", CurPath & "\" & "PRIVIVEX.mdb")


        ' The connection is reopened on the newly copied file before the success message is shown.
        Call Access_Open()
        MsgBox("新規データベース作成終了！")
    End Sub

    ''' <summary>
    ''' Copies the working PRIVIVEX.mdb into the backup folder under a name built from the current
    ''' time, then reports the name to the user.
    ''' </summary>
    Private Sub Db_Bak_Copy()
        Dim sNow As String
        Dim sBakName As String
        sNow = Format(Now, "yyyy/MM/dd HH:mm:ss")
        ' The name takes characters 1-4, 6-7, 9-10, 12-13 and 15-16 of Now in the yyyy/MM/dd HH:mm:ss
        ' layout, which gives "PRIVIVEX-" plus twelve digits down to the minute at any hour, for
        ' example PRIVIVEX-202401010930.mdb.
        sBakName = "PRIVIVEX-" + Mid(sNow, 1, 4) + Mid(sNow, 6, 2) + Mid(sNow, 9, 2) + Mid(sNow, 12, 2) + Mid(sNow, 15, 2) + ".mdb"
        ' The name only goes down to the minute, so a second backup in the same minute deletes the
        ' first and replaces it.
        If My.Computer.FileSystem.FileExists(BackUpPath & "\" & sBakName) = True Then
            My.Computer.FileSystem.DeleteFile(BackUpPath & "\" & sBakName)
        End If
        My.Computer.FileSystem.CopyFile(CurPath & "\" & "PRIVIVEX.mdb", BackUpPath & "\" & sBakName)
        MsgBox("旧データは" & sBakName & "で保存しました。")

    End Sub

    Private Sub バックアップToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles バックアップToolStripMenuItem.Click
        Call Db_Bak_Copy()
    End Sub

    Private Sub 復元ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 復元ToolStripMenuItem.Click
        Dim ofd As New OpenFileDialog
        Dim fn As String
        ' The dialog starts in the backup folder and lists .mdb files by default, with an option
        ' to show all files.
        ofd.InitialDirectory = BackUpPath & "\"
        ofd.Filter = "DB files (*.mdb)|*.mdb|All files (*.*)|*.*"
        If ofd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            If ofd.FileName <> "" Then
                ' SafeFileName, the bare name without folder, is used for the name check, while
                ' the copy below uses FileName, the full path the user chose.
                fn = ofd.SafeFileName
                ' Only a file whose name contains both "PRIVIVEX" and ".mdb" is taken. Any other
                ' choice does nothing, and no message is shown.
                If (InStr(fn, "PRIVIVEX") > 0) And (InStr(fn, ".mdb") > 0) Then
                    ' Same order as the new-database item: close the connection, keep a
                    ' timestamped copy of the current file, replace PRIVIVEX.mdb with the chosen
                    ' file, then reopen. For example, picking PRIVIVEX-202401010930.mdb passes the
                    ' check, while picking data.mdb does nothing.
                    Call Access_Close()
                    Call Db_Bak_Copy()
                    My.Computer.FileSystem.DeleteFile(CurPath & "\" & "PRIVIVEX.mdb")
                    FileCopy(ofd.FileName, CurPath & "\" & "PRIVIVEX.mdb")
                    Call Access_Open()
                    MsgBox(fn & "を使用データに変更しました。")
                End If
            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' Form_Data_Init is used through its default instance and attached to this window each
        ' time, so a second click brings the same window forward.
        Form_Data_Init.MdiParent = Me
        Form_Data_Init.Show()
        Form_Data_Init.Activate()
    End Sub

    ''' <summary>
    ''' Shows a fixed message and changes nothing else.
    ''' </summary>
    Private Sub スキル設定ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles スキル設定ToolStripMenuItem.Click
        Dim MSG As String = "開発予定です。" + vbCrLf + vbCrLf
        MSG = MSG + "スキルによる社員と作業の検索、スキルによる請求と給与を作成予定です。"
        MsgBox(MSG)
    End Sub

    ''' <summary>
    ''' Shows a fixed message and changes nothing else.
    ''' </summary>
    Private Sub 備品設定ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 備品設定ToolStripMenuItem.Click
        Dim MSG As String = "開発予定です。" + vbCrLf + vbCrLf
        MSG = MSG + "現場間を移動する備品、社員に貸し出す備品などを管理します。"
        MsgBox(MSG)
    End Sub

    ''' <summary>
    ''' Shows a fixed message; the menu state is not changed.
    ''' </summary>
    Private Sub ダイレクトメニュー表示ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ダイレクトメニュー表示ToolStripMenuItem.Click
        Dim MSG As String = "開発中です。" + vbCrLf + vbCrLf
        MSG = MSG + "しばらくお待ちください！"
        MsgBox(MSG)
    End Sub
End Class
