' Manages the product form's lifecycle: closing only hides it, and each show or hide updates the
' main toolbar button and calls WIN_LOAD or WIN_SAVE. Load runs the one-time setup. It fills the
' product master table, fills the day-class and time combo boxes from CRLF-separated lists, and
' removes the tabs whose feature flags are off. It finishes by preparing filter data and applying
' the tab and filter linkage.
Imports PRIVIVEX.Module_PRIVIVEX

Partial Public Class Form_Syohin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on every show and hide; because FormClosing only hides the form, closing it also goes
    ''' through the Else branch.
    ''' </summary>
    Private Sub Form_Syohin_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            WIN_LOAD(Me)
            Form_Main.ToolStripButton_Syohin.Checked = True
        Else
            Form_Main.ToolStripButton_Syohin.Checked = False
            ' The toolbar button is unchecked before WIN_SAVE runs for the hidden form.
            WIN_SAVE(Me)
        End If
    End Sub

    Private Sub Form_Syohin_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    Private Sub Form_Syohin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling keeps the instance alive, so reopening reuses it and the Load setup below is
        ' not repeated.
        e.Cancel = True
        Me.Visible = False
    End Sub

    Private Sub Form_Syohin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '実データ表示専用
        Me.TableAdapter_J_SYOHIN_MST.Fill(Me.PriviVexDataSet1.J_SYOHIN_MST)

        WIN_LOAD(Me)
        '社名DBデータセット
        Jisya_Data_Set()

        '日区分ヘッダー
        ComboBox_Day_Class.Items.Clear()
        ' The leading blank entry lets the user leave the day class unselected.
        ComboBox_Day_Class.Items.Add("")
        Dim daystr As String = CStr(BW_DaySel_PuruS_ListGET())
        ' Empty pieces are skipped, so "A" & vbCrLf & "B" & vbCrLf yields just A and B.
        Dim kakudaystr() As String = Split(daystr, vbCrLf)
        For i As Integer = 0 To kakudaystr.Length - 1
            If kakudaystr(i) <> "" Then
                ComboBox_Day_Class.Items.Add(kakudaystr(i))
            End If
        Next

        '時間候補
        '実働時間・休憩時間
        ComboBox_Jitu_Time.Items.Clear()
        ComboBox_Yasumi_Time.Items.Clear()
        '開始終了時間
        ComboBox_Start_Time.Items.Clear()
        ComboBox_End_Time.Items.Clear()

        ' All four time combos get the same blank entry followed by the same time list.
        ComboBox_Jitu_Time.Items.Add("")
        ComboBox_Yasumi_Time.Items.Add("")

        ComboBox_Start_Time.Items.Add("")
        ComboBox_End_Time.Items.Add("")

        Dim timestr As String = PuruDataGet_Time()
        Dim kakutimestr() As String = Split(timestr, vbCrLf)
        For i As Integer = 0 To kakutimestr.Length - 1
            If kakutimestr(i) <> "" Then
                ComboBox_Jitu_Time.Items.Add(kakutimestr(i))
                ComboBox_Yasumi_Time.Items.Add(kakutimestr(i))

                ComboBox_Start_Time.Items.Add(kakutimestr(i))
                ComboBox_End_Time.Items.Add(kakutimestr(i))
            End If
        Next

        '詳細項目別可視選択
        If sData_UseF_BUAI = False Then
            ' Tabs are looked up by key, and since Load runs once per instance, a removed tab
            ' stays gone while the form lives.
            TabControl_Sel.TabPages.Remove(TabControl_Sel.TabPages.Item("出来高"))
        End If
        If sData_UseF_OTHER = False Then
            TabControl_Sel.TabPages.Remove(TabControl_Sel.TabPages.Item("その他"))
        End If
        If sData_UseF_BIHIN = False Then
            TabControl_Sel.TabPages.Remove(TabControl_Sel.TabPages.Item("備品"))
        End If
        If sData_UseF_SKILL = False Then
            TabControl_Sel.TabPages.Remove(TabControl_Sel.TabPages.Item("スキル"))
        End If
        If sData_UseF_SYAIN = False Then
            TabControl_Sel.TabPages.Remove(TabControl_Sel.TabPages.Item("社員"))
        End If
        If sData_UseF_CAR = False Then
            TabControl_Sel.TabPages.Remove(TabControl_Sel.TabPages.Item("車両"))
        End If

        'フィルター用初期データセット
        Puru_Set()
        'フィルター連動(タブ選択・フィルターコンボ）
        TAB_Cng()
        ' Runs after Puru_Set has prepared the filter data and TAB_Cng has applied the tab state.
        Filter_Cng()
    End Sub

End Class
