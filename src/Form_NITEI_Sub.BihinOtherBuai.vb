' Works out the sales (URI) and 返し (KAI) amounts and totals for the staff, equipment, other-item
' and BUAI sections of Form_NITEI_Sub, writing each result back into text boxes and checkboxes.
' Grid totals are recomputed in each grid's Paint handler, and single-record totals are recomputed
' by buttons or TextChanged handlers. The "end" buttons fill in unit prices from BW_Uri_TankaGET
' and BW_Kai_TankaGET, recompute the totals, set the end flag and state text, and then call
' EndEdit so the bound row receives the edits. Every calculation routine exits early unless
' ViewWrite_Flg is empty and nSub_vFlg is True.
Option Explicit On

Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    '***社員計**********************************************************
    Private Sub Syain_Kei()
        ' Val1, Val6 and Val7 hold the raw text. Multiplying a String by CInt lets VB convert the
        ' text to a number, so a fractional time works but the unit price is rounded to a whole
        ' number first.
        Dim Val1 As String
        Dim Val4 As Double
        Dim Val5 As Double
        Dim Val6 As String
        Dim Val7 As String

        ' When this guard exits, no field is touched, so any totals already on screen stay as they
        ' are.
        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub


        ' The computed overtime amounts are reset to "0" first, so a non-numeric time or price
        ' leaves "0" rather than a stale figure.
        TextBox_SA_JITU_URI_Zan.Text = "0"
        TextBox_SA_JITU_KAI_Zan.Text = "0"
        '残業
        If ComboBox_SA_Zangyo_Time.Text = "" Then ComboBox_SA_Zangyo_Time.Text = "0"
        ' Blank inputs are written back as "0", so the user sees a zero and IsNumeric passes.
        If TextBox_SA_MONEY_URI_Zan.Text = "" Then TextBox_SA_MONEY_URI_Zan.Text = "0"
        If TextBox_SA_MONEY_KAI_Zan.Text = "" Then TextBox_SA_MONEY_KAI_Zan.Text = "0"
        Val1 = ComboBox_SA_Zangyo_Time.Text
        Val6 = TextBox_SA_MONEY_URI_Zan.Text
        Val7 = TextBox_SA_MONEY_KAI_Zan.Text '返し単価
        If IsNumeric(Val1) And IsNumeric(Val6) Then
            ' Example: time "1.5" and price "2000" give 1.5 × 2000 = 3000 in
            ' TextBox_SA_JITU_URI_Zan.
            TextBox_SA_JITU_URI_Zan.Text = Val1 * CInt(Val6)
        End If
        If IsNumeric(Val1) And IsNumeric(Val7) Then
            TextBox_SA_JITU_KAI_Zan.Text = Val1 * CInt(Val7)
        End If
        ' The late (遅刻) amounts follow the same steps as overtime, using the Chikoku time combo
        ' and the Cikoku price boxes.
        TextBox_SA_JITU_URI_Cikoku.Text = "0"
        TextBox_SA_JITU_KAI_Cikoku.Text = "0"
        '遅刻
        If ComboBox_SA_Chikoku_Time.Text = "" Then ComboBox_SA_Chikoku_Time.Text = "0"
        If TextBox_SA_MONEY_URI_Cikoku.Text = "" Then TextBox_SA_MONEY_URI_Cikoku.Text = "0"
        If TextBox_SA_MONEY_KAI_Cikoku.Text = "" Then TextBox_SA_MONEY_KAI_Cikoku.Text = "0"
        Val1 = ComboBox_SA_Chikoku_Time.Text
        Val6 = TextBox_SA_MONEY_URI_Cikoku.Text
        Val7 = TextBox_SA_MONEY_KAI_Cikoku.Text '返し単価
        If IsNumeric(Val1) And IsNumeric(Val6) Then
            TextBox_SA_JITU_URI_Cikoku.Text = Val1 * CInt(Val6)
        End If
        If IsNumeric(Val1) And IsNumeric(Val7) Then
            TextBox_SA_JITU_KAI_Cikoku.Text = Val1 * CInt(Val7)
        End If

        '実行
        Val4 = 0
        Val5 = 0

        ' Each part of the total that is blank is set to 0, so the sums below add nothing for it
        ' instead of skipping a blank field.
        If TextBox_SA_MONEY_URI.Text = "" Then TextBox_SA_MONEY_URI.Text = 0
        If TextBox_SA_JITU_URI_Zan.Text = "" Then TextBox_SA_JITU_URI_Zan.Text = 0
        If TextBox_SA_JITU_URI_Cikoku.Text = "" Then TextBox_SA_JITU_URI_Cikoku.Text = 0
        If TextBox_SA_JITU_URI_Add.Text = "" Then TextBox_SA_JITU_URI_Add.Text = 0
        If TextBox_SA_MONEY_KAI.Text = "" Then TextBox_SA_MONEY_KAI.Text = 0
        If TextBox_SA_JITU_KAI_Zan.Text = "" Then TextBox_SA_JITU_KAI_Zan.Text = 0
        If TextBox_SA_JITU_KAI_Cikoku.Text = "" Then TextBox_SA_JITU_KAI_Cikoku.Text = 0
        If TextBox_SA_JITU_KAI_Add.Text = "" Then TextBox_SA_JITU_KAI_Add.Text = 0
        '売上計
        If IsNumeric(TextBox_SA_MONEY_URI.Text) Then Val4 = Val4 + TextBox_SA_MONEY_URI.Text
        If IsNumeric(TextBox_SA_JITU_URI_Zan.Text) Then Val4 = Val4 + TextBox_SA_JITU_URI_Zan.Text
        If IsNumeric(TextBox_SA_JITU_URI_Cikoku.Text) Then Val4 = Val4 + TextBox_SA_JITU_URI_Cikoku.Text
        If IsNumeric(TextBox_SA_JITU_URI_Add.Text) Then Val4 = Val4 + TextBox_SA_JITU_URI_Add.Text
        '返し計
        If IsNumeric(TextBox_SA_MONEY_KAI.Text) Then Val5 = Val5 + TextBox_SA_MONEY_KAI.Text
        If IsNumeric(TextBox_SA_JITU_KAI_Zan.Text) Then Val5 = Val5 + TextBox_SA_JITU_KAI_Zan.Text
        If IsNumeric(TextBox_SA_JITU_KAI_Cikoku.Text) Then Val5 = Val5 + TextBox_SA_JITU_KAI_Cikoku.Text
        If IsNumeric(TextBox_SA_JITU_KAI_Add.Text) Then Val5 = Val5 + TextBox_SA_JITU_KAI_Add.Text

        ' Each side sums base + overtime + late + additional. Example: base 10000, overtime 3000,
        ' late 0 and add 500 give a sales total of 13500.
        TextBox_SA_JITU_URI.Text = Val4
        TextBox_SA_JITU_KAI.Text = Val5

    End Sub

    ''' <summary>
    ''' Recomputes the staff amounts on demand, and still respects the guard inside Syain_Kei.
    ''' </summary>
    Private Sub Button_Sya_Kei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sya_Kei.Click
        Call Syain_Kei()
    End Sub

    '***備品計**********************************************************
    Private Sub Bihin_Goukei()
        ' The accumulators are Integer, so each CDbl cell value is added and the running sum is
        ' rounded back to a whole number on every assignment.
        Dim i, Val1, Val2 As Integer

        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub

        ' Rows whose cells hold DBNull are skipped, so they contribute nothing to either total.
        For i = 0 To DataGridView_B_Move.RowCount - 1
            '売上計
            If Not IsDBNull(DataGridView_B_Move.Rows(i).Cells("BI_JITU_URI").Value) Then
                Val1 = Val1 + CDbl(DataGridView_B_Move.Rows(i).Cells("BI_JITU_URI").Value)
            End If
            '返し単価
            If Not IsDBNull(DataGridView_B_Move.Rows(i).Cells("BI_JITU_KAI").Value) Then
                Val2 = Val2 + CDbl(DataGridView_B_Move.Rows(i).Cells("BI_JITU_KAI").Value)
            End If
        Next
        TextBox_YBI_URI.Text = Val1
        TextBox_YBI_KAI.Text = Val2
    End Sub

    ''' <summary>
    ''' Paint fires on every redraw of the grid, so the equipment totals follow grid edits without
    ''' any explicit call.
    ''' </summary>
    Private Sub DataGridView_B_Move_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_B_Move.Paint
        Call Bihin_Goukei()
    End Sub

    '＊＊＊備品クリア　＊＊＊
    Private Sub Bihin_Cls()
        ' Only the actual start and end times are cleared. The scheduled times
        ' ComboBox_BI_TIME_START/END are kept, so a later Bihin_Time_Set copies them into the
        ' actual times again.
        CheckBox_B_End_Flg.Checked = False
        CheckBox_BI_SIME_Flg.Checked = False
        CheckBox_RETURN_FLG.Checked = False
        TextBox_BI_End_State.Text = ""
        TextBox_RET_PLACE.Text = ""
        ComboBox_BI_Jitu_Time_Start.Text = ""
        ComboBox_BI_Jitu_Time_End.Text = ""
        TextBox_JITU_Add_NAME.Text = ""
        TextBox_BI_MONEY_URI.Text = "0"
        TextBox_BI_JITU_URI_Add.Text = "0"
        TextBox_BI_MONEY_KAI.Text = "0"
        TextBox_BI_JITU_KAI_Add.Text = "0"
        ' The prices are reset to "0", so this recomputes the totals to 0, but only when
        ' GroupBox_BI_End is enabled.
        Call Bihin_Kei()
    End Sub

    Private Sub Button_Bihi_Cls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bihi_Cls.Click
        Call Bihin_Cls()
        CheckBox_BI_SeikuV.Checked = False
        ' EndEdit pushes the cleared values into the current row of BindingSource_B_Move.
        BindingSource_B_Move.EndEdit()
    End Sub

    '＊＊＊備品中止　＊＊＊
    Private Sub Bihin_Cyusi()
        ' Clears the record first, so a cancelled item carries no prices, then marks it ended with
        ' state 中止 and not billable.
        Call Bihin_Cls()
        CheckBox_B_End_Flg.Checked = True
        TextBox_BI_End_State.Text = "中止"
        CheckBox_BI_SeikuV.Checked = False

    End Sub

    Private Sub Button_Bihi_Cyusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bihi_Cyusi.Click
        Call Bihin_Cyusi()
        BindingSource_B_Move.EndEdit()
    End Sub

    '＊＊＊備品現着中止　＊＊＊
    Private Sub Bihin_CyakuCyusi()

        ' Unlike Bihin_Cyusi, this keeps the existing prices and marks the item as billable.
        CheckBox_B_End_Flg.Checked = True
        TextBox_BI_End_State.Text = "現着中止"
        CheckBox_BI_SeikuV.Checked = True

    End Sub

    Private Sub Button_Bihi_CyakuCyusi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bihi_CyakuCyusi.Click
        Call Bihin_CyakuCyusi()
        BindingSource_B_Move.EndEdit()
    End Sub

    '＊＊＊備品終了　＊＊＊
    Private Sub Button_Bihi_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bihi_End.Click
        ' Prices and totals are set before the end flag and state. EndEdit then commits all of
        ' them to the bound row together.
        Call Bihin_End_All_Set()
        CheckBox_B_End_Flg.Checked = True
        TextBox_BI_End_State.Text = "終了"
        BindingSource_B_Move.EndEdit()
    End Sub

    Private Sub Bihin_End_All_Set()

        ' This must run before Bihin_Kei, because it is what enables GroupBox_BI_End, and
        ' Bihin_Kei only computes while that group is enabled.
        Call Bihin_Time_Set() '単価設定

        Call Bihin_Kei() '備品計
        ' The billable checkbox is only ever turned on here, never off. A zero or blank total
        ' leaves it as it was.
        If TextBox_BI_JITU_URI.Text <> "" And TextBox_BI_JITU_URI.Text <> "0" Then
            CheckBox_BI_SeikuV.Checked = True
        End If

    End Sub

    Private Sub Bihin_Time_Set()

        Dim Val1, Val2, Val3, Val4, Val5, Val6 As String

        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub

        ' The sales lookup uses the site and 取引 codes, while the 返し lookup takes the equipment
        ' code instead. Both also pass the day class, type and name.
        Val1 = TextBox_N_Genba_Code.Text '現場コード
        Val6 = TextBox_N_Torihiki_Code.Text
        Val2 = TextBox_Bihin_Code.Text '備品コード
        Val3 = TextBox_B_Day_Class.Text '日曜
        Val4 = TextBox_BIHIN_TYPE.Text '種別
        Val5 = TextBox_BIHIN_NAME.Text '名称1

        GroupBox_BI_End.Enabled = True

        '終了 時間①
        If ComboBox_BI_TIME_START.Text = "" Then ComboBox_BI_TIME_START.Text = ComboBox_Start_Time.Text
        ' Blank scheduled times fall back to the form-level start and end times, and blank actual
        ' times then fall back to the scheduled ones.
        If ComboBox_BI_TIME_END.Text = "" Then ComboBox_BI_TIME_END.Text = ComboBox_End_Time.Text
        '実働時間
        If ComboBox_BI_Jitu_Time_Start.Text = "" Then ComboBox_BI_Jitu_Time_Start.Text = ComboBox_BI_TIME_START.Text
        If ComboBox_BI_Jitu_Time_End.Text = "" Then ComboBox_BI_Jitu_Time_End.Text = ComboBox_BI_TIME_END.Text
        '①売り
        If TextBox_BI_MONEY_URI.Text = "" Or TextBox_BI_MONEY_URI.Text = "0" Then TextBox_BI_MONEY_URI.Text = BW_Uri_TankaGET("MONEY_URI", Val1, Val6, Val3, Val4, Val5, "")
        '①返し
        If TextBox_BI_MONEY_KAI.Text = "" Or TextBox_BI_MONEY_KAI.Text = "0" Then TextBox_BI_MONEY_KAI.Text = BW_Kai_TankaGET("MONEY_KAI", Val2, Val3, Val4, Val5, "")

    End Sub

    '＊＊＊　各項目の計算　＊＊＊
    Private Sub Bihin_Kei()

        Dim Val1 As Double
        Dim Val2 As Double

        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub

        ' If the group is disabled, both accumulators stay 0 but the result boxes are not written.
        Val1 = 0
        Val2 = 0

        '銭瓶計入力終了時のみ
        If GroupBox_BI_End.Enabled = True Then

            ' Blanks become 0 so that they are both displayed and counted. Example: price 8000
            ' plus add 1200 gives a total of 9200.
            If TextBox_BI_MONEY_URI.Text = "" Then TextBox_BI_MONEY_URI.Text = 0
            If TextBox_BI_JITU_URI_Add.Text = "" Then TextBox_BI_JITU_URI_Add.Text = 0
            If IsNumeric(TextBox_BI_MONEY_URI.Text) Then Val1 = Val1 + TextBox_BI_MONEY_URI.Text
            If IsNumeric(TextBox_BI_JITU_URI_Add.Text) Then Val1 = Val1 + TextBox_BI_JITU_URI_Add.Text

            If TextBox_BI_MONEY_KAI.Text = "" Then TextBox_BI_MONEY_KAI.Text = 0
            If TextBox_BI_JITU_KAI_Add.Text = "" Then TextBox_BI_JITU_KAI_Add.Text = 0
            If IsNumeric(TextBox_BI_MONEY_KAI.Text) Then Val2 = Val2 + TextBox_BI_MONEY_KAI.Text
            If IsNumeric(TextBox_BI_JITU_KAI_Add.Text) Then Val2 = Val2 + TextBox_BI_JITU_KAI_Add.Text

            TextBox_BI_JITU_URI.Text = Val1
            TextBox_BI_JITU_KAI.Text = Val2

        End If
    End Sub

    Private Sub Button_Bi_Kei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bi_Kei.Click
        Call Bihin_Kei()
    End Sub

    '***その他計**********************************************************
    Private Sub Other_Goukei()

        ' As in Bihin_Goukei, the Integer accumulators round each running sum to a whole number.
        Dim i, Val1, Val2 As Integer

        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub

        For i = 0 To DataGridView_Other.RowCount - 1
            '売上計
            If Not IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_GOUKEI").Value) Then
                Val1 = Val1 + CDbl(DataGridView_Other.Rows(i).Cells("NOTHER_GOUKEI").Value)
            End If
            '返し単価
            If Not IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_GOUKEI_KAI").Value) Then
                Val2 = Val2 + CDbl(DataGridView_Other.Rows(i).Cells("NOTHER_GOUKEI_KAI").Value)
            End If
        Next
        TextBox_YO_URI.Text = Val1
        TextBox_YO_KAI.Text = Val2
    End Sub

    ''' <summary>
    ''' The other-item totals are refreshed on every repaint of DataGridView_Other.
    ''' </summary>
    Private Sub DataGridView_Other_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView_Other.Paint
        Call Other_Goukei()
    End Sub


    Private Sub Button_Oth_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Oth_End.Click

        ' Without a 名称1 the price lookup has no name, so ending the item is refused.
        If ComboBox_NO_NAME1.Text = "" Then
            MsgBox("名称1が未設定です！")
            Exit Sub
        End If

        ' The totals and billable flag are set before the end flag and EndEdit, so the committed
        ' row holds them.
        Call Other_End()
        CheckBox_OT_End_Flg.Checked = True
        TextBox_Oth_End_State.Text = "終了"
        BindingSource_N_Other.EndEdit()
    End Sub

    Private Sub Other_End()

        '名称1의 설정
        Call OTH_TANKA_SET()

        '계산
        Call Other_Goukei_Cng()

        ' This compares text. Other_Goukei_Cng writes a Double, so a zero total shows as "0" and
        ' clears the billable flag.
        If TextBox_NO_GOUKEI.Text <> "0" Then
            CheckBox_OTH_SeikuV.Checked = True
        Else
            CheckBox_OTH_SeikuV.Checked = False
        End If
    End Sub

    Private Sub OTH_TANKA_SET()
        Dim Val1, Val2, Val3 As String
        Dim Val4, Val5 As String

        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub

        ' A price the user has entered is kept. A lookup only happens when the price is "" or "0".
        If TextBox_NO_TANKA.Text = "" Or TextBox_NO_TANKA.Text = "0" Then
            '판매단가
            Val1 = TextBox_N_Genba_Code.Text '現場コード
            Val5 = TextBox_N_Torihiki_Code.Text
            '曜日区分コード 1:平日、2:土曜、3:日曜、4:小雑１２時間、5:小雑８時間、6:中雑１２時間、7:中雑８時間、8:大雑１２時間、9:大雑８時間
            Val2 = ComboBox_Day_Class.Text
            '名称１
            Val4 = ComboBox_NO_NAME1.Text
            '名称２
            Val3 = ComboBox_NO_NAME2.Text

            ' Writing the price raises TextBox_NO_TANKA.TextChanged, which recomputes the totals
            ' at once.
            TextBox_NO_TANKA.Text = BW_Uri_TankaGET("MONEY_URI", Val1, Val5, Val2, Val4, Val3, "")

            '수량이 null 혹은 0 이고
            If TextBox_NO_KOSU.Text = "" Or TextBox_NO_KOSU.Text = "0" Then
                '단가100000만원 이상은 거의없기 때문에 아마도 10000이상이면 수량에 1을 넣는다.
                If IsNumeric(TextBox_NO_TANKA.Text) AndAlso CInt(TextBox_NO_TANKA.Text) > 10000 Then
                    ' Example: a price of 15000 with a blank quantity sets the quantity to 1, and
                    ' the total becomes 15000. A price of 8000 leaves the quantity blank and the
                    ' total 0.
                    TextBox_NO_KOSU.Text = "1"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fetches the price on demand, but only once a 名称1 is chosen.
    ''' </summary>
    Private Sub Button_NO_TANKA_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles Button_NO_TANKA.Click

        If ComboBox_NO_NAME1.Text <> "" Then
            Call OTH_TANKA_SET()
        Else
            MsgBox("名称1未設定！")
        End If

    End Sub

    Private Sub Other_Goukei_Cng()
        Dim Val1 As Double

        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub

        Val1 = 0
        ' Both fields must be numeric. Otherwise the total is written as 0. Example: price "12000"
        ' × quantity "2" gives 24000.
        If IsNumeric(TextBox_NO_TANKA.Text) And IsNumeric(TextBox_NO_KOSU.Text) Then
            Val1 = TextBox_NO_TANKA.Text * TextBox_NO_KOSU.Text
        End If
        TextBox_NO_GOUKEI.Text = Val1

        Val1 = 0
        If IsNumeric(TextBox_NO_TANKA_KAI.Text) And IsNumeric(TextBox_NO_KOSU.Text) Then
            Val1 = TextBox_NO_TANKA_KAI.Text * TextBox_NO_KOSU.Text
        End If
        TextBox_NO_GOUKEI_KAI.Text = Val1

    End Sub

    ''' <summary>
    ''' Any change to the price, 返し price or quantity recomputes both totals, including changes made
    ''' in code by OTH_TANKA_SET.
    ''' </summary>
    Private Sub TextBox_NO_TANKA_TextChanged(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs) _
                                              Handles TextBox_NO_TANKA.TextChanged, _
                                                        TextBox_NO_TANKA_KAI.TextChanged, _
                                                            TextBox_NO_KOSU.TextChanged

        Call Other_Goukei_Cng()

    End Sub

    '***出勤計**********************************************************
    Private Sub Deki_Goukei()
        Dim i, Val1, Val2 As Integer

        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub

        Val1 = 0 '売上
        Val2 = 0 '返し
        For i = 0 To DataGridView_N_BUAI.RowCount - 1
            ' Only rows whose BU_SeikyuV_FLG is True add to the BUAI totals. A DBNull or False
            ' flag excludes the whole row.
            If Not IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BU_SeikyuV_FLG").Value) Then
                If DataGridView_N_BUAI.Rows(i).Cells("BU_SeikyuV_FLG").Value = True Then

                    '売上計
                    If Not IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_GOUKEI").Value) Then
                        Val1 = Val1 + CDbl(DataGridView_N_BUAI.Rows(i).Cells("BUAI_GOUKEI").Value)
                    End If
                    '返し単価
                    If Not IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_GOUKEI_KAI").Value) Then
                        Val2 = Val2 + CDbl(DataGridView_N_BUAI.Rows(i).Cells("BUAI_GOUKEI_KAI").Value)
                    End If

                End If
            End If
        Next
        ' Both sums are Integer, so any fractional amounts in the cells are rounded as they are
        ' added.
        TextBox_YD_URI.Text = Val1
        TextBox_YD_KAI.Text = Val2
    End Sub

    ''' <summary>
    ''' The BUAI totals are recomputed on every repaint of DataGridView_N_BUAI.
    ''' </summary>
    Private Sub DataGridView_N_BUAI_Paint(ByVal sender As System.Object, _
                                                    ByVal e As System.Windows.Forms.PaintEventArgs) _
                                                    Handles DataGridView_N_BUAI.Paint
        Call Deki_Goukei()
    End Sub

    Private Sub Button_Deki_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Deki_End.Click

        ' A 名称1 is required before a BUAI item can be ended.
        If ComboBox_NB_NAME1.Text = "" Then
            MsgBox("名称1が未設定です！")
            Exit Sub
        End If

        ' The calculations run before the end flag is set and before EndEdit commits the row.
        Call Deki_End()
        CheckBox_Deki_End_Flg.Checked = True
        TextBox_Deki_End_State.Text = "終了"
        BindingSource_N_BUAI.EndEdit()
    End Sub

    Private Sub Deki_End()
        '名称1の設定
        Call BUAI_TANKA_SET()
        '計算
        Call Buai_Goukei_Cng()

        ' This is a text comparison, as in Other_End. Only an exact "0" clears the billable flag.
        If TextBox_NB_GOUKEI.Text <> "0" Then
            CheckBox_BU_SeikuV.Checked = True
        Else
            CheckBox_BU_SeikuV.Checked = False
        End If
    End Sub

    Private Sub BUAI_TANKA_SET()
        Dim Val1, Val2, Val3 As String
        Dim Val4, Val5 As String

        If ViewWrite_Flg <> "" Or nSub_vFlg <> True Then Exit Sub

        ' An entered price is kept. The lookup runs only when the price is "" or "0".
        If TextBox_NB_TANKA.Text = "" Or TextBox_NB_TANKA.Text = "0" Then
            '판매단가
            Val1 = TextBox_N_Genba_Code.Text '現場コード
            Val5 = TextBox_N_Torihiki_Code.Text
            '曜日区分コード 1:平日、2:土曜、3:日曜、4:小雑１２時間、5:小雑８時間、6:中雑１２時間、7:中雑８時間、8:大雑１２時間、9:大雑８時間
            Val2 = ComboBox_Day_Class.Text
            '名称１
            Val4 = ComboBox_NB_NAME1.Text
            '名称２
            Val3 = ComboBox_NB_NAME2.Text

            ' This price goes to CInt below only after an IsNumeric check, so a non-numeric result
            ' leaves the quantity alone, as in the other-item version.
            TextBox_NB_TANKA.Text = BW_Uri_TankaGET("MONEY_URI", Val1, Val5, Val2, Val4, Val3, "")

            '수량이 null 혹은 0 이고
            If TextBox_NB_KOSU.Text = "" Or TextBox_NB_KOSU.Text = "0" Then
                '단가100000만원 이상은 거의없기 때문에 아마도 10000이상이면 수량에 1을 넣는다.
                If IsNumeric(TextBox_NB_TANKA.Text) AndAlso CInt(TextBox_NB_TANKA.Text) > 10000 Then
                    ' Same rule as the other-item version: a price over 10000 with an empty or
                    ' zero quantity sets the quantity to 1.
                    TextBox_NB_KOSU.Text = "1"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The price is fetched only after a 名称1 has been chosen. Otherwise a message is shown.
    ''' </summary>
    Private Sub Button_NB_TANKA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NB_TANKA.Click

        If ComboBox_NB_NAME1.Text <> "" Then
            Call BUAI_TANKA_SET()
        Else
            MsgBox("名称1未設定！")
        End If

    End Sub


End Class
