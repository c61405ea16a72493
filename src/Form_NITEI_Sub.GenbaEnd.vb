' Closes a schedule as finished (終了), cancelled (中止) or cancelled after arrival (現着中止); three
' buttons confirm and pass one of these strings to Genba_End_Chk. That routine steps each detail
' grid's binding source row by row, runs the matching end or cancel routine on rows whose end flag
' is off, asks for confirmation and commits with EndEdit, then runs that grid's subtotal routine.
' NITEI_Goukei adds the six section totals into invoice and payment totals, and it also runs
' whenever one of those boxes changes. A last confirmation sets the schedule end flag and, for 終了
' or 現着中止, builds invoice data; another button reverses this and deletes the schedule's N_SEIKYU
' rows.
Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

#Region "予定表処理関連"
    '現場締め処理 2013-11-21
    Private Sub Genba_End_Chk(ByVal endState As String)

        ' The whole routine is skipped when ViewWrite_Flg holds any text or nSub_vFlg is False;
        ' NITEI_Goukei uses the same guard, so in that state no rows are edited and no totals are
        ' recalculated.
        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then
            Exit Sub
        End If

        Dim msg As String = ""              '書込用
        Dim tabIx As Integer
        Dim rowCount As Integer
        Dim URIAGE As Double
        ' Each section below switches tabs with SelectTab, so the starting tab is saved here and
        ' put back at the end; the path that builds invoice data exits before that restore and
        ' leaves the 請求データ tab selected.
        tabIx = TabControl_Sel_Mode.SelectedIndex                           '実行時アクティブタグINDEXを記録
        With DataGridView_N_BUAI
            '項目毎にデータがあれば実行
            '出来高
            rowCount = DataGridView_N_BUAI.RowCount
            ' Output section: every row is visited, but only rows whose end flag is off are
            ' processed. Unlike the other sections, the end flag is set before the question is
            ' asked, so the row is marked ended even on No. The Yes/No answer only decides
            ' CheckBox_BU_SeikuV, i.e. whether the row goes on the invoice. For 中止 and 現着中止 no end
            ' routine runs, so only the flag and state text change.
            If rowCount > 0 Then
                TabControl_Sel_Mode.SelectTab("出来高")
                ' Rows are walked through the binding source so that controls bound to it, such as
                ' the end-flag checkbox, names and totals, show the current row; MoveFirst on the
                ' first pass discards whatever position the user left.
                For i As Integer = 0 To rowCount - 1
                    If i = 0 Then
                        BindingSource_N_BUAI.MoveFirst()                        'データグリッドの先頭行に移動
                    Else
                        BindingSource_N_BUAI.MoveNext()                         'データグリッドの次の行に移動
                    End If
                    '終了処理の対象
                    If Not CheckBox_Deki_End_Flg.Checked Then                       '終了フラグが未チェックなら実行
                        If endState = "終了" Then
                            Deki_End()                                              '終了処理実行
                            BindingSource_N_BUAI.EndEdit()                          'データバインド終了DATAGRIDに書き込み
                        End If
                        CheckBox_Deki_End_Flg.Checked = True                    '終了フラグオンにする
                        TextBox_Deki_End_State.Text = endState                   '終了ステータス
                        '請求記載確認のメッセージボックス表示
                        msg = "請求書に記載しますか？" & vbCrLf & vbCrLf
                        msg = msg & "名称1：" & ComboBox_NB_NAME1.Text & vbCrLf
                        msg = msg & "名称2：" & ComboBox_NB_NAME2.Text & vbCrLf
                        ' Amounts appear only for 終了, the one state in which Deki_End runs for
                        ' this row.
                        If endState = "終了" Then               'コメントと金額表示 2019-01-08
                            msg = msg & vbCrLf & "請求金額：￥" & TextBox_NB_GOUKEI.Text
                            msg = msg & vbCrLf & "支払金額：￥" & TextBox_NB_GOUKEI_KAI.Text
                        End If
                        If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then                       '確認メッセージでYesなら請求に計上する
                            CheckBox_BU_SeikuV.Checked = True                    '請求に計上する(チエックオン)
                        Else                                                    'Noなら請求に計上しない
                            CheckBox_BU_SeikuV.Checked = False                   '請求に計上しない(チエックオフ)
                        End If

                    End If
                    ' This EndEdit sits outside the flag check, so it runs for every row,
                    ' including rows already ended.
                    BindingSource_N_BUAI.EndEdit()                          'データバインド終了DATAGRIDに書き込み
                Next
                Deki_Goukei()                                           '計算処理の集計処理実行
            End If
            '車両
            rowCount = DataGridView_Car.RowCount
            ' Vehicle section: for each unended row Sagyou_Data_Fill runs first, then
            ' Car_End_All_Set, Car_Cyusi or Car_CyakuCyusi is chosen by endState; any other string
            ' runs none of them but still asks the question.
            If rowCount > 0 Then
                TabControl_Sel_Mode.SelectTab("車両")
                For i As Integer = 0 To rowCount - 1
                    If i = 0 Then
                        BindingSource_C_YOTEI.MoveFirst()                        'データグリッドの先頭行に移動
                    Else
                        BindingSource_C_YOTEI.MoveNext()                         'データグリッドの次の行に移動
                    End If
                    '終了処理の対象
                    If Not CheckBox_C_End_Flg.Checked Then                      '終了フラグが未チェックなら実行
                        Sagyou_Data_Fill()                                      '作業時間、距離等のデータをセット
                        If endState = "終了" Then
                            Car_End_All_Set()                                   '終了処理実行
                        ElseIf endState = "中止" Then                           '中止処理実行
                            Car_Cyusi()


                        ElseIf endState = "現着中止" Then                           '中止処理実行
                            Car_CyakuCyusi()
                        End If
                        BindingSource_C_YOTEI.EndEdit()                         'データバインド終了DATAGRIDに書き込み
                        '終了確認のメッセージボックス表示

                        msg = "[" & endState & "]にします、よろしいですか？" & vbCrLf & vbCrLf
                        ' Line breaks are stripped from the CAR_NO cell so the number stays on one
                        ' line of the message.
                        msg = msg & "ナンバー：" & Replace(DataGridView_Car.CurrentRow.Cells("CAR_NO").Value, vbCrLf, "") & vbCrLf
                        msg = msg & "車両：" & TextBox_C_Syohin.Text & vbCrLf
                        msg = msg & "作業：" & ComboBox_C_Sagyo.Text
                        If ComboBox_C_Sagyo2.Text <> "" Then
                            msg = msg & "  " & ComboBox_C_Sagyo2.Text
                        End If
                        ' Amounts are listed for 終了 and 現着中止, not for 中止.
                        If endState = "終了" Or endState = "現着中止" Then
                            msg = msg & vbCrLf & "請求金額：￥" & TextBox_C_JITU_URI.Text
                            msg = msg & vbCrLf & "支払金額：￥" & TextBox_C_JITU_KAI.Text
                        End If
                        If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then                       '確認メッセージでYesなら終了フラグオンにする
                            CheckBox_C_End_Flg.Checked = True                   '終了フラグオンにする
                            TextBox_Car_End_State.Text = endState               '終了ステータス
                            ' Warns without blocking when a finished row with a work type has an
                            ' invoice amount of exactly "" or "0"; text such as "0.0" does not
                            ' trigger it.
                            If endState = "終了" And ComboBox_C_Sagyo.Text <> "" And (TextBox_C_JITU_URI.Text = "" Or TextBox_C_JITU_URI.Text = "0") Then
                                MsgBox(ComboBox_C_Sagyo.Text & "の請求金額は０です！" & vbNewLine & "確認後、保存して下さい。")
                            End If

                        Else                                                    'Noなら終了処理中止
                            ' Answering No clears the flag and state text, but whatever the end or
                            ' cancel routine wrote was already committed by the EndEdit before the
                            ' question and stays in place.
                            CheckBox_C_End_Flg.Checked = False                  '終了フラグオフにする
                            TextBox_Car_End_State.Text = ""                     '終了ステータス空欄
                        End If
                        BindingSource_C_YOTEI.EndEdit()                         'データバインド終了DATAGRIDに書き込み
                    End If
                Next
                Car_Goukei()                                            '計算処理の集計処理実行
            End If
            '社員
            rowCount = DataGridView_Sya.RowCount
            ' Staff section: same flow as vehicles, except that Sagyou_Data_Fill runs for every
            ' row before the end-flag check, so it also runs on rows already ended.
            If rowCount > 0 Then
                TabControl_Sel_Mode.SelectTab("社員")
                For i As Integer = 0 To rowCount - 1
                    If i = 0 Then
                        BindingSource_S_YOTEI.MoveFirst()                        'データグリッドの先頭行に移動
                    Else
                        BindingSource_S_YOTEI.MoveNext()                         'データグリッドの次の行に移動
                    End If
                    '終了処理の対象
                    Sagyou_Data_Fill()                                      '作業時間、距離等のデータをセット２０１９－０６－１０ 添付グリッドの値で作業データが上書きされるため追加
                    If Not CheckBox_S_End_Flg.Checked Then                       '終了フラグが未チェックなら実行
                        If endState = "終了" Then
                            Sya_End_All_Set()                                   '終了処理実行
                        ElseIf endState = "中止" Then                           '中止処理
                            Sya_Cyusi()
                        ElseIf endState = "現着中止" Then                           '中止処理実行
                            Sya_CyakuCyusi()
                        End If
                        BindingSource_S_YOTEI.EndEdit()                         'データバインド終了DATAGRIDに書き込み

                        '終了確認のメッセージボックス表示
                        msg = "[" & endState & "]にします、よろしいですか？" & vbCrLf & vbCrLf
                        msg += "名前：" & DataGridView_Sya.CurrentRow.Cells("SYAIN_NAME").Value & vbNewLine
                        msg = msg & "商品：" & ComboBox_S_Syohin.Text & vbCrLf
                        msg = msg & "作業：" & ComboBox_S_Sagyo.Text
                        If ComboBox_S_Sagyo2.Text <> "" Then
                            msg = msg & "  " & ComboBox_S_Sagyo2.Text
                        End If
                        If endState = "終了" Or endState = "現着中止" Then
                            msg = msg & vbCrLf & "請求金額：￥" & TextBox_SA_JITU_URI.Text
                            msg = msg & vbCrLf & "支払金額：￥" & TextBox_SA_JITU_KAI.Text
                        End If

                        If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then                       '確認メッセージでYesなら終了フラグオンにする
                            CheckBox_S_End_Flg.Checked = True                   '終了フラグオンにする
                            TextBox_Sya_End_State.Text = endState                         '終了ステータス

                            ' The zero-amount warning applies only when TextBox_Syain_Oya reads
                            ' 社員, a product is chosen and the sale amount is exactly "" or "0".
                            If endState = "終了" And TextBox_Syain_Oya.Text = "社員" And ComboBox_S_Syohin.Text <> "" And (TextBox_SA_JITU_URI.Text = "" Or TextBox_SA_JITU_URI.Text = "0") Then
                                MsgBox(ComboBox_S_Syohin.Text & "の売金額は０です！" & vbNewLine & "確認後、保存して下さい。")
                            End If

                        Else                                                    'Noなら終了処理中止
                            CheckBox_S_End_Flg.Checked = False                  '終了フラグオフにする
                            TextBox_Sya_End_State.Text = ""                     '終了ステータス空欄
                        End If

                        BindingSource_S_YOTEI.EndEdit()                         'データバインド終了DATAGRIDに書き込み

                    End If
                Next
                Syain_Goukei()                                            '計算処理の集計処理実行
            End If
            '備品が存在した場合に実行
            rowCount = DataGridView_B_Move.RowCount
            ' Equipment section: same flow as vehicles but without Sagyou_Data_Fill or a
            ' zero-amount warning; the message shows the name and the BI_BIHIN_NO cell of the
            ' current row.
            If rowCount > 0 Then
                TabControl_Sel_Mode.SelectTab("備品")
                For i As Integer = 0 To rowCount - 1
                    If i = 0 Then
                        BindingSource_B_Move.MoveFirst()                        'データグリッドの先頭行に移動
                    Else
                        BindingSource_B_Move.MoveNext()                         'データグリッドの次の行に移動
                    End If
                    '終了処理の対象
                    If Not CheckBox_B_End_Flg.Checked Then                      '終了フラグが未チェックなら実行
                        If endState = "終了" Then
                            Bihin_End_All_Set()                                  '終了処理実行
                        ElseIf endState = "中止" Then                           '中止処理実行
                            Bihin_Cyusi()
                        ElseIf endState = "現着中止" Then                           '中止処理実行
                            Bihin_CyakuCyusi()
                        End If
                        BindingSource_B_Move.EndEdit()                         'データバインド終了DATAGRIDに書き込み

                        msg = "[" & endState & "]にします、よろしいですか？" & vbCrLf & vbCrLf
                        msg = msg & "名称：" & TextBox_BIHIN_NAME.Text & vbCrLf
                        msg += "管理番号：" & DataGridView_B_Move.CurrentRow.Cells("BI_BIHIN_NO").Value & vbCrLf
                        If endState = "終了" Or endState = "現着中止" Then
                            msg = msg & vbCrLf & "請求金額：￥" & TextBox_BI_JITU_URI.Text
                            msg = msg & vbCrLf & "支払金額：￥" & TextBox_BI_JITU_KAI.Text
                        End If


                        '終了確認のメッセージボックス表示
                        If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then                       '確認メッセージでYesなら終了フラグオンにする
                            CheckBox_B_End_Flg.Checked = True                   '終了フラグオンにする
                            TextBox_BI_End_State.Text = endState                   '終了ステータス
                        Else                                                    'Noなら終了処理中止
                            CheckBox_B_End_Flg.Checked = False                  '終了フラグオフにする
                            TextBox_BI_End_State.Text = ""               '終了ステータス空欄
                        End If

                        BindingSource_B_Move.EndEdit()                         'データバインド終了DATAGRIDに書き込み

                    End If
                Next
                Bihin_Goukei()                                            '計算処理の集計処理実行
            End If
            'その他が存在した場合に実行
            rowCount = DataGridView_Other.RowCount
            ' Other section: as in the output section, only 終了 runs an end routine (Other_End) and
            ' amounts are shown only for 終了. Here, however, the end flag follows the Yes/No
            ' answer, as in the vehicle, staff and equipment sections.
            If rowCount > 0 Then
                TabControl_Sel_Mode.SelectTab("その他")
                For i As Integer = 0 To rowCount - 1
                    If i = 0 Then
                        BindingSource_N_Other.MoveFirst()                        'データグリッドの先頭行に移動

                    Else
                        BindingSource_N_Other.MoveNext()                         'データグリッドの次の行に移動
                    End If
                    '終了処理の対象
                    If Not CheckBox_OT_End_Flg.Checked Then                       '終了フラグが未チェックなら実行
                        If endState = "終了" Then
                            Other_End()
                            BindingSource_N_Other.EndEdit()                          'データバインド終了DATAGRIDに書き込み
                        End If
                        '終了確認のメッセージボックス表示
                        msg = "[" & endState & "]にします、よろしいですか？" & vbCrLf & vbCrLf
                        msg = msg & "名称1：" & ComboBox_NO_NAME1.Text & vbCrLf
                        msg = msg & "名称2：" & ComboBox_NO_NAME2.Text & vbCrLf

                        If endState = "終了" Then
                            msg = msg & vbCrLf & "請求金額：￥" & TextBox_NO_GOUKEI.Text
                            msg = msg & vbCrLf & "支払金額：￥" & TextBox_NO_GOUKEI_KAI.Text
                        End If

                        If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then                       '確認メッセージでYesなら終了フラグオンにする
                            CheckBox_OT_End_Flg.Checked = True                   '終了フラグオンにする
                            TextBox_Oth_End_State.Text = endState                   '終了ステータス
                        Else                                                    'Noなら終了処理中止
                            CheckBox_OT_End_Flg.Checked = False                  '終了フラグオフにする
                            TextBox_Oth_End_State.Text = ""               '終了ステータス空欄
                        End If
                        BindingSource_N_Other.EndEdit()                          'データバインド終了DATAGRIDに書き込み
                    End If
                Next
                Other_Goukei()                                            '計算処理の集計処理実行
            End If
            '下請が存在する場合実行
            rowCount = DataGridView_Sitauke.RowCount
            ' Subcontract section: flow matches the vehicle section, with Uke_End_All_Set,
            ' Uke_Cyusi or Uke_CyakuCyusi chosen by endState.
            If rowCount > 0 Then
                TabControl_Sel_Mode.SelectTab("下請")
                For i As Integer = 0 To rowCount - 1
                    If i = 0 Then
                        BindingSource_N_SITAUKE.MoveFirst()                        'データグリッドの先頭行に移動
                    Else
                        BindingSource_N_SITAUKE.MoveNext()                         'データグリッドの次の行に移動
                    End If
                    '終了処理の対象
                    If Not CheckBox_UKE_End_Flg.Checked Then                     '終了フラグが未チェックなら実行
                        Sagyou_Data_Fill()                                      '作業時間、距離等のデータをセット
                        If endState = "終了" Then
                            Uke_End_All_Set()                                   '終了処理実行
                        ElseIf endState = "中止" Then
                            Uke_Cyusi()
                        ElseIf endState = "現着中止" Then
                            Uke_CyakuCyusi()
                        End If
                        BindingSource_N_SITAUKE.EndEdit()                         'データバインド終了DATAGRIDに書き込み
                        '終了確認のメッセージボックス表示
                        msg = "[" & endState & "]にします、よろしいですか？" & vbCrLf & vbCrLf
                        msg = msg & "会社名：" & TextBox_Sitauke_Name.Text & vbCrLf & vbCrLf
                        msg = msg & "商品：" & TextBox_Uke_Syohin.Text & vbCrLf
                        msg = msg & "作業：" & TextBox_Uke_Sagyo.Text
                        If TextBox_Uke_Sagyo2.Text <> "" Then
                            msg = msg & "  " & TextBox_Uke_Sagyo2.Text
                        End If
                        If endState = "終了" Or endState = "現着中止" Then
                            msg = msg & vbCrLf & "請求金額：￥" & TextBox_Uke_JITU_URI.Text
                            msg = msg & vbCrLf & "支払金額：￥" & TextBox_Uke_JITU_KAI.Text
                        End If
                        If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then                                       '確認メッセージでYesなら終了フラグオンにする
                            CheckBox_UKE_End_Flg.Checked = True                   '終了フラグオンにする
                            TextBox_Uke_End_State.Text = endState                 '終了ステータス
                        Else                                                    'Noなら終了処理中止
                            CheckBox_UKE_End_Flg.Checked = False                  '終了フラグオフにする
                            TextBox_Uke_End_State.Text = ""                   '終了ステータス空欄
                        End If
                        '支払金額が未設定なら現場の請求金額を設定
                        If TextBox_Uke_JITU_KAI.Text = "" Or TextBox_Uke_JITU_KAI.Text = "0" Then
                            If IsNumeric(TextBox_Seikyu_Kingaku.Text) Then
                                URIAGE = CDbl(TextBox_Seikyu_Kingaku.Text)
                                TextBox_Uke_JITU_KAI.Text = CStr(URIAGE)
                                MsgBox("下請会社の支払金額に" & CStr(URIAGE) & "円を設定しました。" & vbCrLf & "違う場合は変更後の保存をお願いします。")
                            End If
                        End If
                        BindingSource_N_SITAUKE.EndEdit()                         'データバインド終了DATAGRIDに書き込み
                    End If
                Next
                Uke_Goukei()                                           '計算処理の集計処理実行
            End If
            ' Runs after every section's subtotal routine, so the total shown in the final message
            ' reflects the section total boxes as they now stand.
            NITEI_Goukei()                                           '計算処理の集計処理実行

            '終了確認のメッセージボックス表示
            msg = "予定表を[" & endState & "]にします、よろしいですか？" & vbCrLf
            If endState = "終了" Or endState = "現着中止" Then
                msg = msg & vbCrLf & "請求金額：￥" & TextBox_Seikyu_Kingaku.Text
            End If

            ' Yes sets the schedule end flag and state; for 終了 and 現着中止, Seikyu_Make then builds
            ' invoice data and the routine returns early, skipping the generic finish message and
            ' the tab restore. For 中止, or on No, control falls through to both.
            If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then                       '確認メッセージでYesなら終了フラグオンにする
                CheckBox_Genba_End.Checked = True                   '終了フラグオンにする
                TextBox_End_State.Text = endState                  '終了ステータス
                If endState = "終了" Or endState = "現着中止" Then
                    Seikyu_Make()                                           '請求データの登録呼び出し
                    TabControl_Sel_Mode.SelectTab("請求データ")            '請求データのタグを選択する
                    msg = "請求情報と給与明細情報の作成終了！" & vbCrLf & vbCrLf
                    msg = msg & "予定表の[" & endState & "]処理が終了しました。"
                    MsgBox(msg)
                    Exit Sub
                End If
            Else                                                    'Noなら終了処理中止
                ' No leaves every per-row flag set above as it is; only the schedule-level flag
                ' and state are cleared.
                CheckBox_Genba_End.Checked = False                  '終了フラグオフにする
                TextBox_End_State.Text = ""               '終了ステータス空欄
            End If


            MsgBox("予定表の[" & endState & "]処理が終了しました。")
            TabControl_Sel_Mode.SelectedIndex = tabIx                        '実行時アクティブタグINDEXを再設定

        End With
    End Sub


    Private Sub Button_Genba_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Genba_End.Click

        ' Asks before starting; 終了 is the state that runs the full end routines and can build
        ' invoice data.
        If MsgBox("現場締め処理を実施します、宜しいですか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Genba_End_Chk("終了")
        Else
            Exit Sub
        End If

    End Sub

    Private Sub Button_Cyusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cyusi.Click

        If MsgBox("現場中止処理を実施します、宜しいですか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' 中止 runs the cancel routines in the sections that have them, and it never reaches
            ' Seikyu_Make.
            Genba_End_Chk("中止")
        Else
            Exit Sub
        End If

    End Sub

    Private Sub Button_Cyaku_Cyusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cyaku_Cyusi.Click

        If MsgBox("現場到着後の中止処理を実施します、宜しいですか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' 現着中止 runs the after-arrival cancel routines and, like 終了, shows amounts and builds
            ' invoice data once confirmed.
            Genba_End_Chk("現着中止")
        Else
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Reverses a close: clears the schedule's end, Shime and Sekyu flags and end state, and
    ''' commits them to the bound row; per-row end flags in the detail grids are not touched. Single
    ''' quotes in the code are doubled so the SQL literal stays intact, e.g. A'B becomes 'A''B'. The
    ''' delete is committed before the dataset's N_SEIKYU table is refilled through FillBy_nCode
    ''' with SEI_nCode.
    ''' </summary>
    Private Sub Button_Mst_Cls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Mst_Cls.Click
        CheckBox_Genba_End.Checked = False
        CheckBox_Shime_Flg.Checked = False
        CheckBox_Sekyu_Flg.Checked = False
        TextBox_End_State.Text = "" '現場終了チェックOFFに伴い終了SDステータスを削除する
        BindingSource_NITEI_MST.EndEdit()
        Access_Execute("DELETE FROM N_SEIKYU WHERE NITEI_CODE='" & Replace(TextBox_N_NITEI_CODE.Text, "'", "''") & "'")
        Access_Commit()
        TableAdapter_N_SEIKYU.FillBy_nCode(PriviVexDataSet1.N_SEIKYU, SEI_nCode)
    End Sub
#End Region


#Region "画面関連"
    ''' <summary>
    ''' Adds the six section invoice boxes into TextBox_Seikyu_Kingaku and the six payment boxes
    ''' into TextBox_SIHARAI_KINGAKU. Empty or non-numeric boxes add nothing, e.g. vehicle "10000",
    ''' staff "" and output "2500" give "12500", and all six empty give "0". Under the same guard as
    ''' Genba_End_Chk it returns at once and leaves both totals unchanged.
    ''' </summary>
    Private Sub NITEI_Goukei()
        Dim KINGAKU As Double
        Dim TSURI As Double
        If ViewWrite_Flg <> "" Or nSub_vFlg = False Then
            Exit Sub
        End If
        With DataGridView_Main
            If IsNumeric(TextBox_YC_URI.Text) Then
                KINGAKU += CDbl(TextBox_YC_URI.Text)               '請求金額の合計計算(車両)
            End If
            If IsNumeric(TextBox_YS_URI.Text) Then
                KINGAKU += CDbl(TextBox_YS_URI.Text)               '請求金額の合計計算(社員)
            End If
            If IsNumeric(TextBox_YBI_URI.Text) Then
                KINGAKU += CDbl(TextBox_YBI_URI.Text)               '請求金額の合計計算(備品)
            End If
            If IsNumeric(TextBox_YO_URI.Text) Then
                KINGAKU += CDbl(TextBox_YO_URI.Text)               '請求金額の合計計算(其他)
            End If
            If IsNumeric(TextBox_YD_URI.Text) Then
                KINGAKU += CDbl(TextBox_YD_URI.Text)               '請求金額の合計計算(出来高)
            End If
            If IsNumeric(TextBox_YU_URI.Text) Then
                KINGAKU += CDbl(TextBox_YU_URI.Text)               '請求金額の合計計算(下請)
            End If
            TextBox_Seikyu_Kingaku.Text = CStr(KINGAKU)


            If IsNumeric(TextBox_YC_KAI.Text) Then
                TSURI += CDbl(TextBox_YC_KAI.Text)               '支払金額の合計計算(車両)
            End If
            If IsNumeric(TextBox_YS_KAI.Text) Then
                TSURI += CDbl(TextBox_YS_KAI.Text)               '支払金額の合計計算(社員)
            End If
            If IsNumeric(TextBox_YBI_KAI.Text) Then
                TSURI += CDbl(TextBox_YBI_KAI.Text)               '支払金額の合計計算(備品)
            End If
            If IsNumeric(TextBox_YO_KAI.Text) Then
                TSURI += CDbl(TextBox_YO_KAI.Text)               '支払金額の合計計算(其他)
            End If
            If IsNumeric(TextBox_YD_KAI.Text) Then
                TSURI += CDbl(TextBox_YD_KAI.Text)               '支払金額の合計計算(出来高)
            End If
            If IsNumeric(TextBox_YU_KAI.Text) Then
                TSURI += CDbl(TextBox_YU_KAI.Text)               '支払金額の合計計算(下請)
            End If
            TextBox_SIHARAI_KINGAKU.Text = CStr(TSURI)
        End With


    End Sub

    ''' <summary>
    ''' Wired to all twelve section total boxes that NITEI_Goukei reads, so any change to one of
    ''' them, whether typed or set by code, recalculates both schedule totals.
    ''' </summary>
    Private Sub TextBox_YC_URI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_YC_KAI.TextChanged, TextBox_YC_URI.TextChanged, TextBox_YS_KAI.TextChanged, TextBox_YS_URI.TextChanged, TextBox_YO_URI.TextChanged, TextBox_YD_URI.TextChanged, TextBox_YBI_KAI.TextChanged, TextBox_YBI_URI.TextChanged, TextBox_YO_KAI.TextChanged, TextBox_YD_KAI.TextChanged, TextBox_YU_KAI.TextChanged, TextBox_YU_URI.TextChanged
        NITEI_Goukei()

    End Sub

#End Region
End Class
