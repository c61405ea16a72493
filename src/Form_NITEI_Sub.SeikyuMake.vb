' Builds a billing work table and a payment detail work table for the schedule shown on the form,
' then runs the two totalling routines. Seikyu_Make first copies header values from the form's
' text boxes and combo boxes into shared SEI_ fields. It then walks the vehicle, personnel,
' equipment, other, work and subcontract grids row by row, loading each row into SEI_ fields and
' calling Seikyu_DB_Make. A second pass loads MEI_ and SEI_ fields from the personnel, other, work
' and subcontract grids and calls Meisiai_DB_Make. Neither write routine is given arguments, so
' every field must be loaded before each call, and Seikyu_Kei and Harai_Kei run only after both
' tables are rebuilt.
Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs in a fixed order: reset fields, copy header values, clear the billing grid, write
    ''' billing rows grid by grid, clear the detail grid, write detail rows, then total. A grid cell
    ''' is copied into a field only when it is not DBNull, so a null cell leaves whatever the
    ''' previous row or loop put there. The resets at the top and the explicit clears before some
    ''' loops are what limit that carry-over.
    ''' </summary>
    Private Sub Seikyu_Make()


        '請求行データ変数初期化

        '予約キー
        SEI_mKey = ""
        '取引先コード
        SEI_tCode = ""
        '現場コード
        SEI_gCode = ""
        '日程コード
        SEI_nCode = ""
        '明細ID
        SEI_mtCode = ""
        '取引先名
        SEI_kName = ""
        '現場名
        SEI_gName = ""
        '日付
        SEI_setDay = ""
        '日計種別
        SEI_dClass = ""

        ' Start and end times are reset here, refilled from the form's combo boxes below, then
        ' overwritten per row by the grids that carry actual times.
        SEI_timeS = ""
        SEI_timeE = ""

        ' Category label: each billing loop sets its own fixed label before its rows, except the
        ' subcontract loop, which takes it from each row.
        SEI_BUNRUI = ""


        '品名
        SEI_HIN_NAME = ""
        '作業名
        SEI_SAGYO = ""
        ' Loops whose rows have no second work name clear this per row rather than relying on this
        ' one reset.
        SEI_SAGYO2 = ""

        '単価
        SEI_TANKA = 0
        '個数
        SEI_KOSU = 0
        '合計金額
        SEI_GOUKEI = 0

        '通し番号

        SEI_ren = 0


        ' Header codes are taken from the form's text boxes as they stand; an empty text box gives
        ' an empty code.
        SEI_nCode = TextBox_N_NITEI_CODE.Text
        SEI_tCode = TextBox_N_Torihiki_Code.Text
        SEI_gCode = TextBox_N_Genba_Code.Text
        ' The key joins schedule code and customer code with ']' and appends the current date and
        ' time as text in the current culture. For schedule N1 and customer T1 it begins 'N1]T1]',
        ' and two runs get different keys unless they fall within the resolution of that text.
        SEI_mKey = SEI_nCode & "]" & SEI_tCode & "]" & Now

        SEI_kName = TextBox_Kaisya_Name.Text
        SEI_gName = ComboBox_Genba_Name.Text
        SEI_setDay = TextBox_N_Set_Day.Text
        SEI_dClass = ComboBox_Day_Class.Text
        SEI_timeS = ComboBox_Start_Time.Text
        SEI_timeE = ComboBox_End_Time.Text
        ' The form's closing flag is checked before any row is written, whether or not any later
        ' write succeeds.
        CheckBox_Shime_Flg.Checked = True


        '仮テーブル２クリア
        Dim i As Integer

        Dim cc As Integer
        ' RowCount is read once, then the first row of the billing source is removed that many
        ' times, which empties it whatever the current position was.
        cc = DataGridView_Seikyu.RowCount
        For i = 1 To cc
            BindingSource_SEIKYU.MoveFirst()
            BindingSource_SEIKYU.RemoveCurrent()
        Next

        '車両Vのデータセット

        cc = DataGridView_Car.RowCount
        ' Every vehicle row is written under 車両; no row is skipped in this loop.
        SEI_BUNRUI = "車両"
        For i = 0 To cc - 1
            If IsDBNull(DataGridView_Car.Rows(i).Cells("YC_CAR_CODE").Value) = False Then
                SEI_mtCode = DataGridView_Car.Rows(i).Cells("YC_CAR_CODE").Value
            End If

            ' Actual times replace the form-level times for this row; a null cell keeps the
            ' previous vehicle row's time, or the header time for the first row.
            If IsDBNull(DataGridView_Car.Rows(i).Cells("JITU_TIME_START").Value) = False Then
                SEI_timeS = DataGridView_Car.Rows(i).Cells("JITU_TIME_START").Value
            End If
            If IsDBNull(DataGridView_Car.Rows(i).Cells("JITU_TIME_END").Value) = False Then
                SEI_timeE = DataGridView_Car.Rows(i).Cells("JITU_TIME_END").Value
            End If


            If IsDBNull(DataGridView_Car.Rows(i).Cells("CAR_TYPE").Value) = False Then
                SEI_HIN_NAME = DataGridView_Car.Rows(i).Cells("CAR_TYPE").Value
            End If

            If IsDBNull(DataGridView_Car.Rows(i).Cells("CAR_NAME").Value) = False Then
                SEI_SAGYO = DataGridView_Car.Rows(i).Cells("CAR_NAME").Value
            End If
            If IsDBNull(DataGridView_Car.Rows(i).Cells("SAGYO_NAME2").Value) = False Then
                SEI_SAGYO2 = DataGridView_Car.Rows(i).Cells("SAGYO_NAME2").Value
            End If



            ' Unit price and total both come from C_JITU_URI with quantity fixed at 1, so an
            ' actual sale of 15000 gives price 15000, quantity 1, total 15000.
            If IsDBNull(DataGridView_Car.Rows(i).Cells("C_JITU_URI").Value) = False Then
                SEI_TANKA = DataGridView_Car.Rows(i).Cells("C_JITU_URI").Value
            End If


            SEI_KOSU = 1
            If IsDBNull(DataGridView_Car.Rows(i).Cells("C_JITU_URI").Value) = False Then
                SEI_GOUKEI = DataGridView_Car.Rows(i).Cells("C_JITU_URI").Value
            End If


            ' A non-empty return from Seikyu_DB_Make counts as success. Only then is the row's
            ' closing flag set and the edit committed through the vehicle binding source; an empty
            ' return leaves the flag as it was.
            If Seikyu_DB_Make() <> "" Then
                DataGridView_Car.Rows(i).Cells("CAR_SHIME_FLG").Value = True
                BindingSource_C_YOTEI.EndEdit()
            End If

        Next

        cc = DataGridView_Sya.RowCount
        SEI_BUNRUI = "人員"
        For i = 0 To cc - 1

            ' A VB local declared inside a loop keeps its value between iterations, so this
            ' explicit reset is what stops a row with a null SY_OYA from inheriting the previous
            ' row's 社員.
            Dim OYA As String
            OYA = ""

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("YS_SYAIN_CODE").Value) = False Then
                SEI_mtCode = DataGridView_Sya.Rows(i).Cells("YS_SYAIN_CODE").Value
            End If


            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SY_JITU_TIME_START").Value) = False Then
                SEI_timeS = DataGridView_Sya.Rows(i).Cells("SY_JITU_TIME_START").Value
            End If
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SY_JITU_TIME_END").Value) = False Then
                SEI_timeE = DataGridView_Sya.Rows(i).Cells("SY_JITU_TIME_END").Value
            End If


            ' Names and times here come from the personnel grid's SA_ and SY_ columns; null cells
            ' keep values from the last vehicle or personnel row.
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_SYOHIN_NAME").Value) = False Then
                SEI_HIN_NAME = DataGridView_Sya.Rows(i).Cells("SA_SYOHIN_NAME").Value
            End If

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_SAGYO_NAME").Value) = False Then
                SEI_SAGYO = DataGridView_Sya.Rows(i).Cells("SA_SAGYO_NAME").Value
            End If
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_SAGYO_NAME2").Value) = False Then
                SEI_SAGYO2 = DataGridView_Sya.Rows(i).Cells("SA_SAGYO_NAME2").Value
            End If


            ' As with vehicles, price and total are both SA_JITU_URI with quantity 1.
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_JITU_URI").Value) = False Then
                SEI_TANKA = DataGridView_Sya.Rows(i).Cells("SA_JITU_URI").Value
            End If


            SEI_KOSU = 1
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_JITU_URI").Value) = False Then
                SEI_GOUKEI = DataGridView_Sya.Rows(i).Cells("SA_JITU_URI").Value
            End If

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SY_OYA").Value) = False Then
                OYA = DataGridView_Sya.Rows(i).Cells("SY_OYA").Value
            End If

            ' Only personnel rows whose SY_OYA is exactly 社員 reach the billing table. Other rows
            ' still overwrite the SEI_ fields but produce no billing row and keep their closing
            ' flag.
            If OYA = "社員" Then
                If Seikyu_DB_Make() <> "" Then
                    DataGridView_Sya.Rows(i).Cells("SYAIN_SHIME_FLG").Value = True
                    BindingSource_S_YOTEI.EndEdit()
                End If
            End If

        Next

        ' Every equipment row is written under 備品, again with price and total from one column and
        ' quantity 1.
        SEI_BUNRUI = "備品"
        cc = DataGridView_B_Move.RowCount
        For i = 0 To cc - 1

            If IsDBNull(DataGridView_B_Move.Rows(i).Cells("BI_BIHIN_CODE").Value) = False Then
                SEI_mtCode = DataGridView_B_Move.Rows(i).Cells("BI_BIHIN_CODE").Value
            End If
            If IsDBNull(DataGridView_B_Move.Rows(i).Cells("BI_JITU_TIME_START").Value) = False Then
                SEI_timeS = DataGridView_B_Move.Rows(i).Cells("BI_JITU_TIME_START").Value
            End If
            If IsDBNull(DataGridView_B_Move.Rows(i).Cells("BI_JITU_TIME_END").Value) = False Then
                SEI_timeE = DataGridView_B_Move.Rows(i).Cells("BI_JITU_TIME_END").Value
            End If


            If IsDBNull(DataGridView_B_Move.Rows(i).Cells("BI_BIHIN_NAME").Value) = False Then
                SEI_HIN_NAME = DataGridView_B_Move.Rows(i).Cells("BI_BIHIN_NAME").Value
            End If
            ' Equipment rows have no work names, so both are cleared per row to keep a personnel
            ' row's names off equipment lines.
            SEI_SAGYO = ""
            SEI_SAGYO2 = ""

            If IsDBNull(DataGridView_B_Move.Rows(i).Cells("BI_JITU_URI").Value) = False Then
                SEI_TANKA = DataGridView_B_Move.Rows(i).Cells("BI_JITU_URI").Value
            End If

            SEI_KOSU = 1
            If IsDBNull(DataGridView_B_Move.Rows(i).Cells("BI_JITU_URI").Value) = False Then
                SEI_GOUKEI = DataGridView_B_Move.Rows(i).Cells("BI_JITU_URI").Value
            End If

            If Seikyu_DB_Make() <> "" Then
                DataGridView_B_Move.Rows(i).Cells("BIHIN_SHIME_FLG").Value = True
                BindingSource_B_Move.EndEdit()
            End If

        Next

        SEI_BUNRUI = "その他"
        cc = DataGridView_Other.RowCount
        For i = 0 To cc - 1


            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_SERIAL").Value) = False Then
                SEI_mtCode = DataGridView_Other.Rows(i).Cells("NOTHER_SERIAL").Value
            End If
            ' Other rows carry no times, so times are cleared per row.
            SEI_timeS = ""
            SEI_timeE = ""
            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_NAME1").Value) = False Then
                SEI_HIN_NAME = DataGridView_Other.Rows(i).Cells("NOTHER_NAME1").Value
            End If

            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_NAME2").Value) = False Then
                SEI_SAGYO = DataGridView_Other.Rows(i).Cells("NOTHER_NAME2").Value
            End If
            SEI_SAGYO2 = ""

            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_TANKA").Value) = False Then
                SEI_TANKA = DataGridView_Other.Rows(i).Cells("NOTHER_TANKA").Value
            End If


            ' Quantity and total are taken as stored rather than computed from price. A null
            ' NOTHER_KOSU keeps the previous quantity: 1 after the equipment loop, or the prior
            ' other row's count.
            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_KOSU").Value) = False Then
                SEI_KOSU = DataGridView_Other.Rows(i).Cells("NOTHER_KOSU").Value
            End If

            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_GOUKEI").Value) = False Then
                SEI_GOUKEI = DataGridView_Other.Rows(i).Cells("NOTHER_GOUKEI").Value
            End If


            If Seikyu_DB_Make() <> "" Then
                DataGridView_Other.Rows(i).Cells("OT_SHIME_FLG").Value = True
                BindingSource_N_Other.EndEdit()
            End If

        Next

        SEI_BUNRUI = "作業"
        cc = DataGridView_N_BUAI.RowCount
        For i = 0 To cc - 1


            ' Only work rows whose BU_SeikyuV_FLG is non-null and True are billed, with the DBNull
            ' test guarding the comparison. Rows with a null or False flag are skipped entirely
            ' and keep their closing flag.
            If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BU_SeikyuV_FLG").Value) = False Then
                If DataGridView_N_BUAI.Rows(i).Cells("BU_SeikyuV_FLG").Value = True Then
                    If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_SERIAL").Value) = False Then
                        SEI_mtCode = DataGridView_N_BUAI.Rows(i).Cells("BUAI_SERIAL").Value
                    End If
                    SEI_timeS = ""
                    SEI_timeE = ""
                    If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_NAME1").Value) = False Then
                        SEI_HIN_NAME = DataGridView_N_BUAI.Rows(i).Cells("BUAI_NAME1").Value
                    End If
                    If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_NAME2").Value) = False Then
                        SEI_SAGYO = DataGridView_N_BUAI.Rows(i).Cells("BUAI_NAME2").Value
                    End If
                    SEI_SAGYO2 = ""

                    If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_TANKA").Value) = False Then
                        SEI_TANKA = DataGridView_N_BUAI.Rows(i).Cells("BUAI_TANKA").Value
                    End If

                    If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_KOSU").Value) = False Then
                        SEI_KOSU = DataGridView_N_BUAI.Rows(i).Cells("BUAI_KOSU").Value
                    End If


                    If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_GOUKEI").Value) = False Then
                        SEI_GOUKEI = DataGridView_N_BUAI.Rows(i).Cells("BUAI_GOUKEI").Value
                    End If

                    If Seikyu_DB_Make() <> "" Then
                        DataGridView_N_BUAI.Rows(i).Cells("BU_SHIME_FLG").Value = True
                        BindingSource_N_BUAI.EndEdit()
                    End If


                End If
            End If

        Next

        cc = DataGridView_Sitauke.RowCount
        For i = 0 To cc - 1

            ' Category is reset per row and then taken from YU_OYA, so subcontract billing rows
            ' carry the row's own category text rather than a fixed label; a null YU_OYA leaves it
            ' empty.
            SEI_BUNRUI = ""
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_UKE_CODE").Value) = False Then
                SEI_mtCode = DataGridView_Sitauke.Rows(i).Cells("YU_UKE_CODE").Value
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_TIME_START").Value) = False Then
                SEI_timeS = DataGridView_Sitauke.Rows(i).Cells("YU_TIME_START").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_TIME_END").Value) = False Then
                SEI_timeE = DataGridView_Sitauke.Rows(i).Cells("YU_TIME_END").Value
            End If


            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_SYOHIN_NAME").Value) = False Then
                SEI_HIN_NAME = DataGridView_Sitauke.Rows(i).Cells("YU_SYOHIN_NAME").Value
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_SAGYO_NAME").Value) = False Then
                SEI_SAGYO = DataGridView_Sitauke.Rows(i).Cells("YU_SAGYO_NAME").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_SAGYO_NAME2").Value) = False Then
                SEI_SAGYO2 = DataGridView_Sitauke.Rows(i).Cells("YU_SAGYO_NAME2").Value
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_MONEY_URI").Value) = False Then
                SEI_TANKA = DataGridView_Sitauke.Rows(i).Cells("YU_MONEY_URI").Value
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_OYA").Value) = False Then
                SEI_BUNRUI = DataGridView_Sitauke.Rows(i).Cells("YU_OYA").Value
            End If

            ' The quantity column depends on that category: 車両 reads SYASU, 社員 reads NINZU, and
            ' anything else, including empty, reads KOSU. A row with YU_OYA 社員 and NINZU 3 is
            ' written with quantity 3, price from YU_MONEY_URI and total from YU_JITU_URI.
            If SEI_BUNRUI = "車両" Then
                If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("SYASU").Value) = False Then
                    SEI_KOSU = DataGridView_Sitauke.Rows(i).Cells("SYASU").Value
                End If
            ElseIf SEI_BUNRUI = "社員" Then
                If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("NINZU").Value) = False Then
                    SEI_KOSU = DataGridView_Sitauke.Rows(i).Cells("NINZU").Value
                End If
            Else
                If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("KOSU").Value) = False Then
                    SEI_KOSU = DataGridView_Sitauke.Rows(i).Cells("KOSU").Value
                End If
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_JITU_URI").Value) = False Then
                SEI_GOUKEI = DataGridView_Sitauke.Rows(i).Cells("YU_JITU_URI").Value
            End If

            If Seikyu_DB_Make() <> "" Then
                DataGridView_Sitauke.Rows(i).Cells("NU_SHIME_FLG").Value = True
                BindingSource_N_SITAUKE.EndEdit()
            End If

        Next

        '明細作成

        'ワーク２クリア
        SEI_ren = 0
        ' The detail grid is emptied the same way as the billing grid, after SEI_ren has been set
        ' back to 0.
        cc = DataGridView_Meisai.RowCount
        For i = 1 To cc
            BindingSource_MEISAI.MoveFirst()
            BindingSource_MEISAI.RemoveCurrent()
        Next


        ' In the personnel detail pass there is no 社員 filter: every row is written, and the
        ' category is the row's SY_OYA text. The money fields are fed from the _KAI columns rather
        ' than the _URI ones used for billing.
        cc = DataGridView_Sya.RowCount
        For i = 0 To cc - 1
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("YS_SYAIN_CODE").Value) = False Then
                SEI_mtCode = DataGridView_Sya.Rows(i).Cells("YS_SYAIN_CODE").Value
            End If

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SY_JITU_TIME_START").Value) = False Then
                SEI_timeS = DataGridView_Sya.Rows(i).Cells("SY_JITU_TIME_START").Value
            End If
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SY_JITU_TIME_END").Value) = False Then
                SEI_timeE = DataGridView_Sya.Rows(i).Cells("SY_JITU_TIME_END").Value
            End If

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SY_OYA").Value) = False Then
                SEI_BUNRUI = DataGridView_Sya.Rows(i).Cells("SY_OYA").Value
            End If

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_SYOHIN_NAME").Value) = False Then
                SEI_HIN_NAME = DataGridView_Sya.Rows(i).Cells("SA_SYOHIN_NAME").Value
            End If

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_SAGYO_NAME").Value) = False Then
                SEI_SAGYO = DataGridView_Sya.Rows(i).Cells("SA_SAGYO_NAME").Value
            End If
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_SAGYO_NAME2").Value) = False Then
                SEI_SAGYO2 = DataGridView_Sya.Rows(i).Cells("SA_SAGYO_NAME2").Value
            End If


            '人員の場合　開始

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SYAIN_NAME").Value) = False Then
                MEI_NAME = DataGridView_Sya.Rows(i).Cells("SYAIN_NAME").Value
            End If

            ' Every personnel detail line is one unit.
            MEI_Kosu = 1

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_MONEY_KAI").Value) = False Then
                MEI_Money_Kai = DataGridView_Sya.Rows(i).Cells("SA_MONEY_KAI").Value
            End If

            ' Overtime, lateness and additional-charge values are copied as a time or name plus an
            ' amount; a null cell keeps the previous personnel row's value.
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_ZANGYO_TIME").Value) = False Then
                MEI_Zan_Time = DataGridView_Sya.Rows(i).Cells("SA_ZANGYO_TIME").Value
            End If
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_JITU_KAI_Zan").Value) = False Then
                MEI_Money_Zan = DataGridView_Sya.Rows(i).Cells("SA_JITU_KAI_Zan").Value
            End If

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_CHIKOKU_TIME").Value) = False Then
                MEI_Cikoku_Time = DataGridView_Sya.Rows(i).Cells("SA_CHIKOKU_TIME").Value
            End If
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_JITU_KAI_Cikoku").Value) = False Then
                MEI_Money_Cikoku = DataGridView_Sya.Rows(i).Cells("SA_JITU_KAI_Cikoku").Value
            End If

            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_JITU__Add_NAME").Value) = False Then
                MEI_Add_Name = DataGridView_Sya.Rows(i).Cells("SA_JITU__Add_NAME").Value
            End If
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_JITU_KAI_Add").Value) = False Then
                MEI_Money_Add = DataGridView_Sya.Rows(i).Cells("SA_JITU_KAI_Add").Value
            End If

            ' SEI_GOUKEI is reused as the detail total, here taken from SA_JITU_KAI.
            If IsDBNull(DataGridView_Sya.Rows(i).Cells("SA_JITU_KAI").Value) = False Then
                SEI_GOUKEI = DataGridView_Sya.Rows(i).Cells("SA_JITU_KAI").Value
            End If


            '人員の場合　終了

            If Meisiai_DB_Make() <> "" Then
                ' The flag is written only when it reads False, but the personnel source commits
                ' its edit after every successful write.
                If DataGridView_Sya.Rows(i).Cells("SYAIN_SHIME_FLG").Value = False Then
                    DataGridView_Sya.Rows(i).Cells("SYAIN_SHIME_FLG").Value = True
                End If
                BindingSource_S_YOTEI.EndEdit()
            End If

        Next

        ' Fields that the other and work rows never set are cleared here, so the last personnel
        ' row's values do not reach them. Neither of the next two loops assigns these fields, so
        ' the clears hold through both. MEI_Money_Kai and MEI_Kosu are not cleared and keep their
        ' last value when a cell is null.
        SEI_BUNRUI = "その他"
        SEI_timeS = ""
        SEI_timeE = ""
        SEI_SAGYO2 = ""
        MEI_NAME = ""
        MEI_Zan_Time = ""
        MEI_Money_Zan = 0
        MEI_Cikoku_Time = ""
        MEI_Money_Cikoku = 0
        MEI_Add_Name = ""
        MEI_Money_Add = 0
        cc = DataGridView_Other.RowCount
        For i = 0 To cc - 1


            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_SERIAL").Value) = False Then
                SEI_mtCode = DataGridView_Other.Rows(i).Cells("NOTHER_SERIAL").Value
            End If

            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_NAME1").Value) = False Then
                SEI_HIN_NAME = DataGridView_Other.Rows(i).Cells("NOTHER_NAME1").Value
            End If

            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_NAME2").Value) = False Then
                SEI_SAGYO = DataGridView_Other.Rows(i).Cells("NOTHER_NAME2").Value
            End If

            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_TANKA_KAI").Value) = False Then
                MEI_Money_Kai = DataGridView_Other.Rows(i).Cells("NOTHER_TANKA_KAI").Value
            End If

            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_KOSU").Value) = False Then
                MEI_Kosu = DataGridView_Other.Rows(i).Cells("NOTHER_KOSU").Value
            End If


            If IsDBNull(DataGridView_Other.Rows(i).Cells("NOTHER_GOUKEI_KAI").Value) = False Then
                SEI_GOUKEI = DataGridView_Other.Rows(i).Cells("NOTHER_GOUKEI_KAI").Value
            End If

            ' The return value is ignored here and in the work loop, so the detail pass sets no
            ' closing flag on other or work rows.
            Meisiai_DB_Make()

        Next

        ' Every work row is written here; unlike the billing pass there is no BU_SeikyuV_FLG
        ' filter. Price and total come from the _KAI columns.
        SEI_BUNRUI = "作業"
        cc = DataGridView_N_BUAI.RowCount
        For i = 0 To cc - 1


            If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_SERIAL").Value) = False Then
                SEI_mtCode = DataGridView_N_BUAI.Rows(i).Cells("BUAI_SERIAL").Value
            End If

            If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_NAME1").Value) = False Then
                SEI_HIN_NAME = DataGridView_N_BUAI.Rows(i).Cells("BUAI_NAME1").Value
            End If
            If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_NAME2").Value) = False Then
                SEI_SAGYO = DataGridView_N_BUAI.Rows(i).Cells("BUAI_NAME2").Value
            End If

            If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_TANKA_KAI").Value) = False Then
                MEI_Money_Kai = DataGridView_N_BUAI.Rows(i).Cells("BUAI_TANKA_KAI").Value
            End If
            If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_KOSU").Value) = False Then
                MEI_Kosu = DataGridView_N_BUAI.Rows(i).Cells("BUAI_KOSU").Value
            End If

            If IsDBNull(DataGridView_N_BUAI.Rows(i).Cells("BUAI_GOUKEI_KAI").Value) = False Then
                SEI_GOUKEI = DataGridView_N_BUAI.Rows(i).Cells("BUAI_GOUKEI_KAI").Value
            End If

            Meisiai_DB_Make()

        Next
        ' Category comes from YU_OYA with no per-row reset, so a null YU_OYA keeps the previous
        ' row's category, or 作業 for the first row.
        cc = DataGridView_Sitauke.RowCount
        For i = 0 To cc - 1

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_UKE_CODE").Value) = False Then
                SEI_mtCode = DataGridView_Sitauke.Rows(i).Cells("YU_UKE_CODE").Value
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_TIME_START").Value) = False Then
                SEI_timeS = DataGridView_Sitauke.Rows(i).Cells("YU_TIME_START").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_TIME_END").Value) = False Then
                SEI_timeE = DataGridView_Sitauke.Rows(i).Cells("YU_TIME_END").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_OYA").Value) = False Then
                SEI_BUNRUI = DataGridView_Sitauke.Rows(i).Cells("YU_OYA").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_SYOHIN_NAME").Value) = False Then
                SEI_HIN_NAME = DataGridView_Sitauke.Rows(i).Cells("YU_SYOHIN_NAME").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_SAGYO_NAME").Value) = False Then
                SEI_SAGYO = DataGridView_Sitauke.Rows(i).Cells("YU_SAGYO_NAME").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_SAGYO_NAME2").Value) = False Then
                SEI_SAGYO2 = DataGridView_Sitauke.Rows(i).Cells("YU_SAGYO_NAME2").Value
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_UKE_NAME").Value) = False Then
                MEI_NAME = DataGridView_Sitauke.Rows(i).Cells("YU_UKE_NAME").Value
            End If
            ' The quantity column is chosen as in the billing pass: SYASU for 車両, NINZU for 社員,
            ' KOSU otherwise.
            If SEI_BUNRUI = "車両" Then
                If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("SYASU").Value) = False Then
                    MEI_Kosu = DataGridView_Sitauke.Rows(i).Cells("SYASU").Value
                End If
            ElseIf SEI_BUNRUI = "社員" Then
                If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("NINZU").Value) = False Then
                    MEI_Kosu = DataGridView_Sitauke.Rows(i).Cells("NINZU").Value
                End If
            Else
                If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("KOSU").Value) = False Then
                    MEI_Kosu = DataGridView_Sitauke.Rows(i).Cells("KOSU").Value
                End If
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_MONEY_KAI").Value) = False Then
                MEI_Money_Kai = DataGridView_Sitauke.Rows(i).Cells("YU_MONEY_KAI").Value
            End If
            ' Overtime, lateness and additional values come from NU_ columns. A null cell keeps
            ' the last subcontract row's value, or for the first row the cleared value set before
            ' the other loop.
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("NU_TIME_ZANGYO").Value) = False Then
                MEI_Zan_Time = DataGridView_Sitauke.Rows(i).Cells("NU_TIME_ZANGYO").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("NU_JITU_KAI_Zan").Value) = False Then
                MEI_Money_Zan = DataGridView_Sitauke.Rows(i).Cells("NU_JITU_KAI_Zan").Value
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("NU_TIME_CHIKOKU").Value) = False Then
                MEI_Cikoku_Time = DataGridView_Sitauke.Rows(i).Cells("NU_TIME_CHIKOKU").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("NU_JITU_KAI_Cikoku").Value) = False Then
                MEI_Money_Cikoku = DataGridView_Sitauke.Rows(i).Cells("NU_JITU_KAI_Cikoku").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("NU_JITU__Add_NAME").Value) = False Then
                MEI_Add_Name = DataGridView_Sitauke.Rows(i).Cells("NU_JITU__Add_NAME").Value
            End If

            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("NU_JITU_KAI_Add").Value) = False Then
                MEI_Money_Add = DataGridView_Sitauke.Rows(i).Cells("NU_JITU_KAI_Add").Value
            End If
            If IsDBNull(DataGridView_Sitauke.Rows(i).Cells("YU_JITU_KAI").Value) = False Then
                SEI_GOUKEI = DataGridView_Sitauke.Rows(i).Cells("YU_JITU_KAI").Value
            End If

            ' The return value is ignored, so subcontract rows get no flag update in this pass;
            ' Seikyu_Kei and Harai_Kei follow only once both work tables are rebuilt.
            Meisiai_DB_Make()

        Next

        '請求集計


        Seikyu_Kei()

        '支払集計

        Harai_Kei()


    End Sub

End Class
