''' <summary>
''' Shows four lists (companies, sites, contacts and employees) from one data set, and narrows them
''' by the first reading character of each row's furigana column, chosen from a tab strip. Loading
''' fills the tables, selects the "ア" tab and the first mode tab, then builds the filters. Changing
''' the letter tab or the show-all check box rebuilds them through Filter_Cng. Each rebuild starts
''' again from HISTORY_FLG='0', so it replaces the old filter instead of adding to it. WIN_LOAD runs
''' when the form becomes visible and WIN_SAVE when it is hidden.
''' </summary>
Public Class Form_DM
    '*************************************************************************************************
    '処 理 名 ： フォーム表示時処理
    '関 数 名 ： Form_DM_VisibleChanged
    '処理概要 ： フォームの位置、サイズを復元する。
    '*************************************************************************************************
    Private Sub Form_DM_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            WIN_LOAD(Me)
        Else
            WIN_SAVE(Me)
        End If
    End Sub

    Private Sub Form_DM_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TableAdapter_DM_TMP.Fill(Me.PriviVexDataSet1.DM_TMP)

        Me.TableAdapter_T_KAISYA.Fill(Me.PriviVexDataSet1.T_KAISYA)
        Me.TableAdapter_T_GENBA.Fill(Me.PriviVexDataSet1.T_GENBA)
        Me.TableAdapter_T_TANTOU.Fill(Me.PriviVexDataSet1.T_TANTOU)
        Me.TableAdapter_J_SYAIN.Fill(Me.PriviVexDataSet1.J_SYAIN)

        TabControl_Sel.SelectTab("ア")
        TabControl_mode.SelectedIndex = 0
        ' This call is needed because selecting a tab that is already selected raises no
        ' SelectedIndexChanged event, so the filters would not be built.
        Filter_Cng()
    End Sub
    Private Sub Filter_Cng()
        Dim s As String = TabControl_Sel.SelectedTab.Text
        Dim e As String = ""

        If s <> "AB" Then
            ' The next tab's caption is the exclusive upper bound, so the tabs must be in reading
            ' order. For example, on "カ" with "サ" next, furigana from "カ" up to but not including
            ' "サ" passes.
            e = TabControl_Sel.TabPages.Item(TabControl_Sel.SelectedIndex + 1).Text
        End If
        BindingSource_TORI.Filter = "HISTORY_FLG='0'"
        BindingSource_Genba.Filter = "HISTORY_FLG='0'"
        BindingSource_TAN.Filter = "HISTORY_FLG='0'"
        BindingSource_SYA.Filter = "HISTORY_FLG='0'"

        ' "全て" adds no range, so only the flag conditions apply.
        If s = "全て" Then
        ElseIf s = "ワ" Then
            ' "ワ" has no tab after it to bound it, so every furigana sorting at or after "ワ"
            ' passes.
            BindingSource_TORI.Filter = BindingSource_TORI.Filter & " And HONTEN_FURI >= 'ワ'"
            BindingSource_Genba.Filter = BindingSource_Genba.Filter & " And GENBA_FURI >= 'ワ'"
            BindingSource_TAN.Filter = BindingSource_TAN.Filter & " And TANTOU_FURI >= 'ワ'"
            BindingSource_SYA.Filter = BindingSource_SYA.Filter & " And SYAIN_FURI >= 'ワ'"
        ElseIf s = "AB" Then
            ' "AB" keeps furigana sorting from 'a' up to, but not including, 'あ'.
            BindingSource_TORI.Filter = BindingSource_TORI.Filter & " And HONTEN_FURI >= 'a' And HONTEN_FURI < 'あ'"
            BindingSource_Genba.Filter = BindingSource_Genba.Filter & " And GENBA_FURI >= 'a' And GENBA_FURI < 'あ'"
            BindingSource_TAN.Filter = BindingSource_TAN.Filter & " And TANTOU_FURI >= 'a' And TANTOU_FURI < 'あ'"
            BindingSource_SYA.Filter = BindingSource_SYA.Filter & " And SYAIN_FURI >= 'a' And SYAIN_FURI < 'あ'"
        ElseIf s <> "" Then
            BindingSource_TORI.Filter = BindingSource_TORI.Filter & " And HONTEN_FURI >= '" + s + "' And HONTEN_FURI < '" + e + "'"
            BindingSource_Genba.Filter = BindingSource_Genba.Filter & " And GENBA_FURI >= '" + s + "' And GENBA_FURI < '" + e + "'"
            BindingSource_TAN.Filter = BindingSource_TAN.Filter & " And TANTOU_FURI >= '" + s + "' And TANTOU_FURI < '" + e + "'"
            BindingSource_SYA.Filter = BindingSource_SYA.Filter & " And SYAIN_FURI >= '" + s + "' And SYAIN_FURI < '" + e + "'"

        End If
        '削除分のフラグを落とす
        If CheckBox_List_All.Checked = False Then
            BindingSource_TORI.Filter = BindingSource_TORI.Filter & " And Division_Flg='0'"
            BindingSource_Genba.Filter = BindingSource_Genba.Filter & " And Division_Flg='0'"
            BindingSource_TAN.Filter = BindingSource_TAN.Filter & " And Division_Flg='0'"
            BindingSource_SYA.Filter = BindingSource_SYA.Filter & " And Division_Flg='0'"
        End If
    End Sub
    Private Sub TabControl_Sel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl_Sel.SelectedIndexChanged
        Filter_Cng()

    End Sub
    ''' <summary>
    ''' Toggling rebuilds all four filters, so the letter range stays while the Division_Flg
    ''' condition is added or dropped.
    ''' </summary>
    Private Sub CheckBox_List_All_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_List_All.CheckedChanged
        Filter_Cng()
    End Sub
End Class
