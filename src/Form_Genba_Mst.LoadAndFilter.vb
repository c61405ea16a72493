' Drives the site master form: it fills the T_GENBA and J_SYOHIN_MST tables, loads the drop-down
' lists from pull-down list helpers, and narrows BindingSource_Genba with a filter string. Showing
' and hiding the form passes it to WIN_LOAD or WIN_SAVE and mirrors its visibility on the main
' form's toolbar button. Closing only hides the form, so one instance and its filter are reused.
' Load takes the customer and site codes from Form_Main, while Form_Init takes them from its
' caller. Mst_Filter_Cng rebuilds the filter whenever the kana tab or either check box changes.
Imports System.Data.SqlClient
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class Form_Genba_Mst
    Inherits System.Windows.Forms.Form

    '-- Form_Init() --

    Private Sub Form_Gen_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Runs on both show and hide, so WIN_LOAD and WIN_SAVE are paired around every hidden
        ' period, and the toolbar button's checked state follows the form.
        If Me.Visible = True Then
            Call WIN_LOAD(Me)

            Form_Main.ToolStripButton_Genba.Checked = True
        Else
            Call WIN_SAVE(Me)

            Form_Main.ToolStripButton_Genba.Checked = False

        End If
    End Sub
    Private Sub Form_Genba_Mst_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub

    Private Sub Form_Genba_Mst_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close and hiding instead keeps the instance and its loaded data alive,
        ' and the hide raises VisibleChanged, which calls WIN_SAVE.
        e.Cancel = True
        Me.Visible = False
    End Sub
    ''' <summary>
    ''' Resets the tab and check-box selection first, then acts on fMode; any mode other than "追加"
    ''' or "参照" stops after the reset.
    ''' </summary>
    Public Sub Form_Init(ByVal fMode As String, ByVal tCode As String, ByVal gCode As String)
        CheckBox_Tori_Sel.Checked = False
        TabControl_Sel.SelectTab("ア")
        TabControl_Gen_Data.SelectedIndex = 0
        TabControl_Mny_Sel.SelectedIndex = 0

        Select Case fMode
            Case "追加"

                ' A disabled Button_Add means another record is being edited, so the add is
                ' refused with a message and nothing else changes.
                If Button_Add.Enabled = False Then
                    MsgBox("別データ編集中です！保存後追加して下さい")
                    Exit Sub
                End If
                '----
                BindingSource_Genba.Filter = ""
                ' The filter is cleared before New_Add, so no earlier filter stays in effect while
                ' the new record is entered.
                Call New_Add()
                '----
                TextBox_Torihiki_Code.Text = tCode
                '----
            Case "参照"
                ' Replaces any earlier filter. For example, tCode "100" gives History_Flg='0' And
                ' TORIHIKI_CODE='100'.
                BindingSource_Genba.Filter = "History_Flg='0'"
                '----
                If tCode <> "" Then
                    BindingSource_Genba.Filter &= " And TORIHIKI_CODE='" & tCode & "'"
                End If
                '----
                If gCode <> "" Then
                    ' Find searches the filtered view and returns -1 on no match, in which case
                    ' the position stays unchanged and both codes are shown in a message.
                    Dim sPos As Integer = BindingSource_Genba.Find("GENBA_CODE", gCode)
                    If sPos >= 0 Then
                        BindingSource_Genba.Position = sPos
                    Else
                        MsgBox("担当者情報が有りません！" & vbCrLf & _
                        "会社コード[" & tCode & "]　　現場コード[" & gCode & "]")

                    End If
                End If
        End Select
    End Sub

    Private Sub Form_Genba_Mst_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Both tables are filled before any filter or Find below, because those work on the bound
        ' rows.
        Me.TableAdapter_T_GENBA.Fill(Me.PriviVexDataSet1.T_GENBA)
        Me.TableAdapter_J_SYOHIN_MST.Fill(Me.PriviVexDataSet1.J_SYOHIN_MST)


        Call WIN_LOAD(Me)
        CheckBox_Tori_Sel.Checked = False
        TabControl_Sel.SelectTab("ア")
        TabControl_Gen_Data.SelectedIndex = 0
        TabControl_Mny_Sel.SelectedIndex = 0

        Dim w_tCode = Form_Main.fTori_Code          'MAIN画面用
        Dim w_gCode = Form_Main.fGen_Code          'MAIN画面用
        Dim sPos As Integer

        ' With no customer code, the filter is left as it is here, and Mst_Filter_Cng sets it at
        ' the end of Load if the site code is empty too.
        If w_tCode <> "" Then
            BindingSource_Genba.Filter = "HISTORY_FLG='0' AND TORIHIKI_CODE='" & w_tCode & "'"
        Else            '得意先情報なしの場合

        End If

        If w_gCode <> "" Then
            sPos = BindingSource_Genba.Find("GENBA_CODE", w_gCode)
            If sPos >= 0 Then
                BindingSource_Genba.Position = sPos
            End If
        End If

        ' The concatenation is non-empty if either code is given. The kana tabs are then
        ' deselected and disabled so the code-based filter cannot be replaced by a tab click.
        If w_tCode & w_gCode <> "" Then
            TabControl_Sel.SelectedIndex = -1
            TabControl_Sel.Enabled = False
        End If

        Call Jisya_Data_Set()           '自社情報セット

        'デフォルト設定
        TriDeb_Flg = "DEB"

        fHeight = Me.Height

        Dim wPuruB As String
        Dim strArray() As String
        '--------------------------
        ComboBox_Kadou_St.Items.Clear()
        wPuruB = BW_PuruB_ListGET("現場ステータス")
        ' Each list helper returns one entry per line. Empty pieces, such as one left by a
        ' trailing newline, are skipped in every loop below.
        strArray = Split(wPuruB, vbNewLine, -1, CompareMethod.Binary)
        For i As Integer = 0 To strArray.Length - 1

            If strArray(i) <> "" Then
                ComboBox_Kadou_St.Items.Add(strArray(i))
            End If
        Next
        '-------------------------------------
        ComboBox_Kadou_kubun.Items.Clear()
        ' A leading empty item lets the user pick no value. The same blank-first pattern is used
        ' for the other lists that add "" first.
        ComboBox_Kadou_kubun.Items.Add("")
        '-------------------------------------
        ComboBox_Day_Kubun.Items.Clear()
        ComboBox_Day_Kubun.Items.Add("")
        wPuruB = BW_DaySel_PuruS_ListGET()
        strArray = Split(wPuruB, vbNewLine, -1, CompareMethod.Binary)
        For i As Integer = 0 To strArray.Length - 1

            If strArray(i) <> "" Then
                ' One list fills both combos, so the two always offer the same entries.
                ComboBox_Kadou_kubun.Items.Add(strArray(i))
                ComboBox_Day_Kubun.Items.Add(strArray(i))
            End If
        Next
        '-------------------------------------
        ComboBox_Start.Items.Clear()
        ComboBox_End.Items.Clear()
        '---- 予定時間 --------
        ComboBox_YO_TimeS.Items.Clear()
        ComboBox_YO_TimeE.Items.Clear()
        ComboBox_YO_TimeS.Items.Add("")
        ComboBox_YO_TimeE.Items.Add("")

        wPuruB = PuruDataGet_Time()
        strArray = Split(wPuruB, vbNewLine, -1, CompareMethod.Binary)
        For i As Integer = 0 To strArray.Length - 1

            If strArray(i) <> "" Then
                ComboBox_Start.Items.Add(strArray(i))
                ComboBox_End.Items.Add(strArray(i))
                '-----
                ComboBox_YO_TimeS.Items.Add(strArray(i))
                ComboBox_YO_TimeE.Items.Add(strArray(i))

            End If
        Next

        '-------------------------------------
        ComboBox_Sime_G1.Items.Clear()
        ComboBox_Sime_S1.Items.Clear()
        ComboBox_Sime_N1.Items.Clear()
        '--------------------------
        ComboBox_Sime_G2.Items.Clear()
        ComboBox_Sime_S2.Items.Clear()
        ComboBox_Sime_N2.Items.Clear()
        '-------------------------
        ComboBox_Sime_G3.Items.Clear()
        ComboBox_Sime_S3.Items.Clear()
        ComboBox_Sime_N3.Items.Clear()

        wPuruB = BW_PuruB_ListGET("閉日2")
        strArray = Split(wPuruB, vbNewLine, -1, CompareMethod.Binary)
        For i As Integer = 0 To strArray.Length - 1

            If strArray(i) <> "" Then
                ' The same "閉日2" list feeds all nine closing-day combos, in groups of three for
                ' sets 1 to 3.
                ComboBox_Sime_G1.Items.Add(strArray(i))
                ComboBox_Sime_S1.Items.Add(strArray(i))
                ComboBox_Sime_N1.Items.Add(strArray(i))
                '--------------------------
                ComboBox_Sime_G2.Items.Add(strArray(i))
                ComboBox_Sime_S2.Items.Add(strArray(i))
                ComboBox_Sime_N2.Items.Add(strArray(i))
                '-------------------------
                ComboBox_Sime_G3.Items.Add(strArray(i))
                ComboBox_Sime_S3.Items.Add(strArray(i))
                ComboBox_Sime_N3.Items.Add(strArray(i))
            End If
        Next

        ComboBox_Y_Month.Items.Clear()
        ComboBox_Y_Month.Items.Add("")
        '---------------------------------
        wPuruB = PuruDataGet_YearMonth()
        strArray = Split(wPuruB, vbNewLine, -1, CompareMethod.Binary)
        For i As Integer = 0 To strArray.Length - 1

            If strArray(i) <> "" Then
                ComboBox_Y_Month.Items.Add(strArray(i))
            End If
        Next
        '-------------------------------------------------------
        ComboBox_Y_Month.Text = Mid(Now, 1, 7)
        ComboBox_Y_Simebi.Items.Clear()
        ComboBox_Y_Simebi.Items.Add("")
        wPuruB = BW_PuruB_ListGET("閉日2")
        strArray = Split(wPuruB, vbNewLine, -1, CompareMethod.Binary)
        For i As Integer = 0 To strArray.Length - 1

            If strArray(i) <> "" Then
                ComboBox_Y_Simebi.Items.Add(strArray(i))
            End If
        Next
        '----------------------
        ComboBox_Y_Day_Kubun.Items.Clear()
        ComboBox_Y_Day_Kubun.Items.Add("")
        wPuruB = BW_DaySel_PuruS_ListGET()
        strArray = Split(wPuruB, vbNewLine, -1, CompareMethod.Binary)
        For i As Integer = 0 To strArray.Length - 1

            If strArray(i) <> "" Then
                ComboBox_Y_Day_Kubun.Items.Add(strArray(i))
            End If
        Next
        '----------------------------------------
        ComboBox_Day_Sitei1.Items.Clear()
        ComboBox_Day_Sitei1.Items.Add("")
        ' Adds "01" to "31". For example, Format(1, "00") gives "01", and the loop ends once c
        ' reaches 32.
        Dim c As Integer = 1
        Do
            ComboBox_Day_Sitei1.Items.Add(Format(c, "00"))
            c += 1
        Loop Until c > 31
        '---------------------
        ComboBox_Tanka_Type.Items.Clear()
        wPuruB = BW_PuruB_ListGET("単価タイプ")
        strArray = Split(wPuruB, vbNewLine, -1, CompareMethod.Binary)
        For i As Integer = 0 To strArray.Length - 1

            If strArray(i) <> "" Then
                ComboBox_Tanka_Type.Items.Add(strArray(i))
            End If
        Next
        '-------------------------

        TextBox_YO_Start.Text = Mid(Now, 1, 10)
        TextBox_YO_End.Text = Mid(Now, 1, 10)
        ' Both planned-date boxes hold today's first ten characters before Yotei_List_Filter runs,
        ' so the first list covers a single day.
        Call Yotei_List_Filter()
        Call Sagyo_Puru_Set()               'A165 元請事業所 2014.09.23


        ' Runs only when both codes are empty, so a filter set from Form_Main's codes is not
        ' overwritten.
        If w_tCode & w_gCode = "" Then
            Call Mst_Filter_Cng()
        End If

    End Sub
    ''' <summary>
    ''' Builds the filter from scratch on each call. It starts with HISTORY_FLG='0', adds a furigana
    ''' range from the selected tab, an optional customer code and an optional Division_FLG
    ''' condition.
    ''' </summary>
    Private Sub Mst_Filter_Cng()

        Dim wTfilter As String = TextBox_Torihiki_Code.Text

        Dim wfilter As String = "HISTORY_FLG='0'"
        'タブによる分類
        Dim fTabT As String = ""
        ' When no tab is selected, for example while tabs are disabled with SelectedIndex -1,
        ' fTabT stays empty and no furigana range is added.
        If TabControl_Sel.SelectedTab IsNot Nothing Then
            fTabT = TabControl_Sel.SelectedTab.Text
        End If
        Dim fTabN As String = ""        '2015.04.03 追加

        If fTabT = "AB" Then
        Else
            ' The next tab's caption is the exclusive upper bound. For example, a tab "カ" followed
            ' by "サ" gives GENBA_FURI >= 'カ' And GENBA_FURI < 'サ'.
            fTabN = TabControl_Sel.TabPages(TabControl_Sel.SelectedIndex + 1).Text
        End If

        If fTabT = "全て" Then
        ElseIf fTabT = "ワ" Then
            ' "ワ" has no upper bound, and "全て" adds no furigana condition at all.
            wfilter &= " And GENBA_FURI >= 'ワ'"
        ElseIf fTabT = "AB" Then
            ' The "AB" tab uses a fixed range, from 'a' up to but not including 'あ'.
            wfilter &= " And GENBA_FURI >= 'a' And GENBA_FURI < 'あ'"
        ElseIf fTabT <> "" Then
            wfilter &= " And GENBA_FURI >= '" & fTabT & "' And GENBA_FURI < '" & fTabN & "'"
        End If

        If CheckBox_Tori_Sel.Checked = True Then
            ' The customer code is taken from TextBox_Torihiki_Code at the time of the call, not
            ' from Form_Main.
            wfilter &= " And TORIHIKI_CODE='" & wTfilter & "'"
        End If

        '無効分は表示しない

        If CheckBox_List_All.Checked = False Then
            ' Unless "list all" is checked, only rows with Division_FLG '0' are shown.
            wfilter &= " And Division_FLG='0'"
        End If

        Me.BindingSource_Genba.Filter = wfilter

    End Sub

    ''' <summary>
    ''' Each tab click rebuilds the whole filter, so the check-box conditions are reapplied as well.
    ''' </summary>
    Private Sub TabControl_T_Genba_NAME_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl_Sel.Click
        Call Mst_Filter_Cng()


    End Sub


    ''' <summary>
    ''' Toggling the customer check box adds or drops the TORIHIKI_CODE condition through a full
    ''' rebuild.
    ''' </summary>
    Private Sub CheckBox_Tori_Sel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Tori_Sel.CheckedChanged
        Mst_Filter_Cng()

    End Sub


    ''' <summary>
    ''' Toggling "list all" adds or drops the Division_FLG condition through a full rebuild.
    ''' </summary>
    Private Sub CheckBox_List_All_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_List_All.CheckedChanged
        Call Mst_Filter_Cng()
    End Sub
End Class
