' Filters and lays out the schedule form. Filter_Cng builds filters for three binding sources from
' the day-class combo and two completion checkboxes. It then copies the grid row counts into count
' boxes, which Cnt_ColorSet compares with the entered totals. Each sub-list checkbox runs
' NITEI_CODE_ViewSet and then SubList_VisibelChange to collapse or show split-container panels. A
' context menu sends the control it was opened on to the matching Form_Main opener. Other buttons
' open a map search in an MDI web child, step the calendar by one day, or write edits back through
' the table adapter.
Imports System.Text

Partial Public Class Form_NITEI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds two suffixes. fill goes only to the schedule master (N_Day_Class plus the two
    ''' completion flags), and fill2 goes to the staff and vehicle lists (SY_Day_Class only). Each
    ''' filter starts with Division_Flg='0', so every suffix begins with " And". Example: day class
    ''' "A" with the site box checked gives "Division_Flg='0' And N_Day_Class = 'A' And
    ''' GENBA_END_FLG='False'".
    ''' </summary>
    Private Sub Filter_Cng()
        Dim sNITEI_CODE As String = TextBox_NITEI_CODE.Text
        Dim fill As String = ""
        Dim fill2 As String = ""

        ' An empty combo text adds no day-class condition, so rows of every class pass.
        If ComboBox_Day_Kubun.Text <> "" Then
            fill += " And N_Day_Class = '" & ComboBox_Day_Kubun.Text & "'"
            fill2 += " And SY_Day_Class = '" & ComboBox_Day_Kubun.Text & "'"
        End If
        If CheckBox_Genba_MiFlg.Checked Then
            fill += " And GENBA_END_FLG='False'"
        End If
        If CheckBox_Sime_MiFlg.Checked Then
            fill += " And TORIHIKI_END_FLG='False'"
        End If
        ' The debug box is cleared first and then gets each applied filter under its label, so it
        ' shows only the latest set.
        RichTextBox_DEV.Text = ""
        BindingSource_NITEI_MST.Filter = "Division_Flg='0'" & fill
        RichTextBox_DEV.Text += "日程：" & vbCrLf & BindingSource_NITEI_MST.Filter & vbCrLf

        BindingSource_S_Yotei_List.Filter = "Division_Flg='0'" & fill2
        RichTextBox_DEV.Text += "社員：" & vbCrLf & BindingSource_S_Yotei_List.Filter & vbCrLf


        BindingSource_C_Yotei.Filter = "Division_Flg='0'" & fill2
        RichTextBox_DEV.Text += "車両：" & vbCrLf & BindingSource_C_Yotei.Filter & vbCrLf

        ' With no schedule code entered, both target totals reset to zero.
        If sNITEI_CODE = "" Then
            TextBox_Car_Cnt.Text = "0"
            TextBox_Ninzu.Text = "0"
        End If
        ' These counts are read after the filters are assigned. Cnt_ColorSet compares them with
        ' the entered totals.
        TextBox_Set_Ninzu.Text = CStr(DataGridView_Syain.RowCount)
        TextBox_Set_Car.Text = CStr(DataGridView_Car.RowCount)
    End Sub

    ''' <summary>
    ''' Each of the three filter controls re-runs Filter_Cng when it changes.
    ''' </summary>
    Private Sub ComboBox_Day_Kubun_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Day_Kubun.SelectedIndexChanged
        Call Filter_Cng()
    End Sub

    Private Sub CheckBox_Genba_MiFlg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Genba_MiFlg.CheckedChanged
        Call Filter_Cng()
    End Sub

    Private Sub CheckBox_Sime_MiFlg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Sime_MiFlg.CheckedChanged
        Call Filter_Cng()
    End Sub

    ''' <summary>
    ''' Does nothing unless nit_vFlg is True. Each count box is reset to white and turns light pink
    ''' only when the assigned count and the entered total are both numeric and differ. For example,
    ''' 3 assigned staff against an entered 4 turns pink, and an empty entered total stays white.
    ''' </summary>
    Private Sub Cnt_ColorSet()
        If nit_vFlg = False Then Exit Sub

        TextBox_Set_Ninzu.BackColor = Color.White
        If TextBox_Ninzu.Text <> "" Then
            ' The numeric test guards the CInt conversions below, which would throw on text that
            ' is not a number.
            If IsNumeric(TextBox_Set_Ninzu.Text) And
            IsNumeric(TextBox_Ninzu.Text) Then
                If CInt(TextBox_Set_Ninzu.Text) <> CInt(TextBox_Ninzu.Text) Then
                    TextBox_Set_Ninzu.BackColor = Color.LightPink
                End If
            End If
        End If

        TextBox_Set_Car.BackColor = Color.White
        If TextBox_Car_Cnt.Text <> "" Then
            If IsNumeric(TextBox_Set_Car.Text) And
            IsNumeric(TextBox_Car_Cnt.Text) Then
                If CInt(TextBox_Set_Car.Text) <> CInt(TextBox_Car_Cnt.Text) Then
                    TextBox_Set_Car.BackColor = Color.LightPink
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Recolors on every change of the current schedule row, using whatever counts the text boxes
    ''' hold at that moment.
    ''' </summary>
    Private Sub BindingSource_NITEI_MST_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource_NITEI_MST.PositionChanged
        Call Cnt_ColorSet()

    End Sub

    ''' <summary>
    ''' Turns off date navigation, day-class selection and copying. Data_Look turns the same three
    ''' controls back on.
    ''' </summary>
    Private Sub Data_Cng()
        MonthCalendar_Nit.Enabled = False
        GroupBox_Day_Kubun.Enabled = False

        Button_Yotei_Copy.Enabled = False

    End Sub

    Private Sub Data_Look()

        MonthCalendar_Nit.Enabled = True
        GroupBox_Day_Kubun.Enabled = True
        Button_Yotei_Copy.Enabled = True

    End Sub

    ''' <summary>
    ''' Only a non-empty address opens a map search. A new web child replaces whatever
    ''' Form_Main.MDIChildWeb referred to, and the address is URL-escaped into the query. The child
    ''' is parented, shown and activated before its browser navigates.
    ''' </summary>
    Private Sub Button_Map_View2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View2.Click
        If TextBox_Jyusyo.Text <> "" Then
            Dim uriString As String = "http://map.goo.ne.jp/search.php?MT=" & Uri.EscapeDataString(TextBox_Jyusyo.Text) & "&sw=0&from=web"

            Form_Main.MDIChildWeb = New Form_WEB_VIEW

            Form_Main.MDIChildWeb.MdiParent = Form_Main

            Form_Main.MDIChildWeb.Show()

            Form_Main.MDIChildWeb.Activate()

            Form_Main.MDIChildWeb.WebBrowser1.Navigate(uriString)
        Else
        End If

        Dim uni As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim ei As Encoding() = New Encoding() { _
            System.Text.Encoding.GetEncoding("iso-2022-jp"), _
            System.Text.Encoding.GetEncoding("shift_jis"), _
            System.Text.Encoding.GetEncoding("euc-jp"), _
            System.Text.Encoding.GetEncoding("utf-8"), _
            System.Text.Encoding.GetEncoding("unicodefffe") _
        }
        'その際、Unicodeエンコーディングの文字列をバイト配列で取得する
        Dim unicodeBytes As Byte() = uni.GetBytes("神奈川川崎")

        'すべてのエンコーディング方法で文字列に変換する
        For Each enc As Encoding In ei
            'バイナリへ
            Dim uniString As String = ""
            uniString += Format("Encoding: {0}", enc.EncodingName) + vbCrLf
            Dim binary As Byte() = Encoding.Convert(uni, enc, unicodeBytes)
            uniString += Format("{0}, 計バイト", enc.GetString(binary)) + vbCrLf

        Next enc
    End Sub

    ''' <summary>
    ''' Walks the array in blocks of 16, with the last block cut to what remains. Each byte's
    ''' decimal value is appended with no separator, so {1, 23} gives "123". An empty array shows a
    ''' message and returns an empty string.
    ''' </summary>
    Public Function DumpByteArray(ByVal arr As Byte()) As String
        Dim pos As Integer = 0
        Dim length As Integer = arr.Length
        Dim SumData As String = ""
        Dim result As String = ""

        If length = 0 Then
            MsgBox("住所が設定されていません！")
        Else
            While length > pos
                Dim i As Integer
                Dim M As Integer
                ' For a 20-byte array, the first pass takes M = 16; the second pass starts at pos
                ' = 16 and takes M = 4.
                If length <= pos + 16 Then
                    M = length - pos
                Else
                    M = 16
                End If

                For i = 0 To M - 1
                    SumData = SumData & Convert.ToInt16(arr(pos + i))
                Next

                pos += 16
            End While

            result = SumData
        End If

        Return result
    End Function

    ''' <summary>
    ''' Follows the same flow as the other map button but for the meeting-point text, and shows a
    ''' message when that text is empty.
    ''' </summary>
    Private Sub Button_Map_View3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Map_View3.Click
        If TextBox_Syugou.Text <> "" Then
            Dim uriString As String = "http://map.goo.ne.jp/search.php?MT=" & Uri.EscapeDataString(TextBox_Syugou.Text) & "&sw=0&from=web"

            Form_Main.MDIChildWeb = New Form_WEB_VIEW

            Form_Main.MDIChildWeb.MdiParent = Form_Main

            Form_Main.MDIChildWeb.Show()

            Form_Main.MDIChildWeb.Activate()

            Form_Main.MDIChildWeb.WebBrowser1.Navigate(uriString)
        Else
            MsgBox("住所が登録されていません", vbOKOnly)
        End If
    End Sub

    ''' <summary>
    ''' Each of the car, staff and equipment checkboxes decides whether Panel1 of its split
    ''' container is collapsed.
    ''' </summary>
    Private Sub SubList_VisibelChange()
        If CheckBox_Sub_Car.Checked = True Then
            SplitContainer_Data1.Panel1Collapsed = False
        Else
            SplitContainer_Data1.Panel1Collapsed = True
        End If

        If CheckBox_Sub_Syain.Checked = True Then
            SplitContainer_Data2.Panel1Collapsed = False
        Else
            SplitContainer_Data2.Panel1Collapsed = True
        End If

        If CheckBox_Sub_Bihin.Checked = True Then
            SplitContainer_Data3.Panel1Collapsed = False
        Else
            SplitContainer_Data3.Panel1Collapsed = True
        End If

        ' The fourth container is hidden when both Other and Buai are unchecked. Otherwise it is
        ' shown, and each of its two panels collapses on its own checkbox.
        If CheckBox_Sub_Other.Checked = False And CheckBox_Sub_Buai.Checked = False Then
            SplitContainer_Data4.Visible = False
        Else
            SplitContainer_Data4.Visible = True
            If CheckBox_Sub_Other.Checked = True Then
                SplitContainer_Data4.Panel1Collapsed = False
            Else
                SplitContainer_Data4.Panel1Collapsed = True
            End If

            If CheckBox_Sub_Buai.Checked = True Then
                SplitContainer_Data4.Panel2Collapsed = False
            Else
                SplitContainer_Data4.Panel2Collapsed = True
            End If
        End If

        If CheckBox_Sub_Other.Checked = False And CheckBox_Sub_Buai.Checked = False Then
            SplitContainer_Data4.Visible = False
        Else
            SplitContainer_Data4.Visible = True
            If CheckBox_Sub_Other.Checked = True Then
                SplitContainer_Data4.Panel1Collapsed = False
            Else
                SplitContainer_Data4.Panel1Collapsed = True
            End If

            If CheckBox_Sub_Buai.Checked = True Then
                SplitContainer_Data4.Panel2Collapsed = False
            Else
                SplitContainer_Data4.Panel2Collapsed = True
            End If
        End If

        ' The subcontractor panel shows only when its checkbox is both visible and checked.
        If CheckBox_Sub_Sitauke.Visible = True And CheckBox_Sub_Sitauke.Checked = True Then
            Panel_Uke.Visible = True
        Else
            Panel_Uke.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Every sub-list checkbox runs NITEI_CODE_ViewSet before the layout update.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Sub_Car.CheckedChanged
        Call NITEI_CODE_ViewSet()
        Call SubList_VisibelChange()

    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Sub_Syain.CheckedChanged
        Call NITEI_CODE_ViewSet()
        Call SubList_VisibelChange()

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Sub_Bihin.CheckedChanged
        Call NITEI_CODE_ViewSet()
        Call SubList_VisibelChange()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Sub_Other.CheckedChanged
        Call NITEI_CODE_ViewSet()
        Call SubList_VisibelChange()
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Sub_Buai.CheckedChanged
        Call NITEI_CODE_ViewSet()
        Call SubList_VisibelChange()
    End Sub

    Private Sub CheckBox_Sub_Sitauke_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Sub_Sitauke.CheckedChanged
        Call NITEI_CODE_ViewSet()
        Call SubList_VisibelChange()
    End Sub

    ''' <summary>
    ''' The control the context menu was opened on decides which detail form opens in view mode.
    ''' Grid entries need a current row. Text-box entries need their codes filled; a missing code
    ''' shows a message and leaves.
    ''' </summary>
    Private Sub 詳細参照ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 詳細参照ToolStripMenuItem.Click
        Dim V As Control = ContextMenuStrip1.SourceControl

        Dim SYAIN_CODE As String
        Dim CAR_CODE As String
        Dim TORIHIKI_CODE As String
        Dim GENBA_CODE As String
        Dim NITEI_CODE As String
        Dim Tantou As String = ""

        If V.Name = "DataGridView_Car" Then
            If DataGridView_Car.CurrentRow IsNot Nothing AndAlso DataGridView_Car.CurrentRow.Index >= 0 Then

                '車両コードの取得
                CAR_CODE = DataGridView_Car.CurrentRow.Cells("YC_CAR_CODE").Value

                Form_Main.C_Yotei_Open("参照", CAR_CODE)

            End If
        ElseIf V.Name = "DataGridView_Syain" Then
            If DataGridView_Syain.CurrentRow IsNot Nothing AndAlso DataGridView_Syain.CurrentRow.Index >= 0 Then
                '社員コードの取得
                SYAIN_CODE = DataGridView_Syain.CurrentRow.Cells("YS_SYAIN_CODE").Value

                Form_Main.SYAIN_OPEN("参照", SYAIN_CODE)

            End If
        ElseIf V.Name = "DataGridView_B_Move" Then
            If DataGridView_B_Move.CurrentRow IsNot Nothing AndAlso DataGridView_B_Move.CurrentRow.Index >= 0 Then
                '備品コードの取得
                Dim BIHIN_CODE As String = DataGridView_B_Move.CurrentRow.Cells("BIHIN_CODE").Value
                Form_Main.Bihin_Open("参照", BIHIN_CODE)
            End If
        ElseIf V.Name = "DataGridView_Sitauke" Then
            If DataGridView_Sitauke.CurrentRow IsNot Nothing AndAlso DataGridView_Sitauke.CurrentRow.Index >= 0 Then
                '時受け取引先を開く
                TORIHIKI_CODE = DataGridView_Sitauke.CurrentRow.Cells("YS_TORIHIKI_CODE").Value
                Form_Main.Kaisya_Open("参照", TORIHIKI_CODE)
            End If
        ElseIf V.Name = "DataGridView_NITEI_VIEW" Then '予定表示の場合の処理
            If DataGridView_NITEI_VIEW.CurrentRow IsNot Nothing AndAlso DataGridView_NITEI_VIEW.CurrentRow.Index >= 0 Then
                NITEI_CODE = DataGridView_NITEI_VIEW.CurrentRow.Cells("NV_NITEI_CODE").Value

                ' The last argument to N_Yotei_SEL_Open is passed as an empty string.
                Form_Main.N_Yotei_SEL_Open("日程", "参照", NITEI_CODE, "")
            End If
        ElseIf V.Name = "TextBox_Kaisya_Name" Then
            If TextBox_Torihiki_Code.Text = "" Then
                MsgBox("会社が未設定です！")
                Exit Sub
            End If

            TORIHIKI_CODE = TextBox_Torihiki_Code.Text
            Form_Main.Kaisya_Open("参照", TORIHIKI_CODE)
        ElseIf V.Name = "TextBox_Tantou1" Or V.Name = "TextBox_Tantou2" Or V.Name = "TextBox_Tantou3" Then

            If V.Name = "TextBox_Tantou1" Then
                Tantou = TextBox_Tantou1.Text
            ElseIf V.Name = "TextBox_Tantou2" Then
                Tantou = TextBox_Tantou2.Text
            ElseIf V.Name = "TextBox_Tantou3" Then
                Tantou = TextBox_Tantou3.Text
            End If

            If TextBox_Torihiki_Code.Text = "" Then
                MsgBox("会社が未設定です！")
                Exit Sub
            End If

            If Tantou = "" Then
                MsgBox("担当者が未設定です！")
                Exit Sub
            End If

            TORIHIKI_CODE = TextBox_Torihiki_Code.Text

            Form_Main.TANTOU_Open("参照", TORIHIKI_CODE, Tantou)

        ElseIf V.Name = "TextBox_Genba_Name" Then
            ' Only the site code is checked here. The company code is passed on as it is, even if
            ' empty.
            If TextBox_Genba_Code.Text = "" Then
                MsgBox("現場情報は登録されていません！")
                Exit Sub
            End If
            TORIHIKI_CODE = TextBox_Torihiki_Code.Text
            GENBA_CODE = TextBox_Genba_Code.Text

            Form_Main.Genba_Form_Open("参照", TORIHIKI_CODE, GENBA_CODE)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Deb.Click
        ' Jumps the calendar to a fixed date.
        MonthCalendar_Nit.SetDate(CDate("2008/04/02"))
    End Sub


    Private Sub Button_Day_Be_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Day_Be.Click
        ' The selection start is held as a String. DateAdd reads it back as a date and steps one
        ' day, so month and year boundaries roll over. CDate then converts the text for SetDate.
        Dim nittyuu As String = MonthCalendar_Nit.SelectionRange.Start
        nittyuu = DateAdd("d", -1, nittyuu)
        MonthCalendar_Nit.SetDate(CDate(nittyuu))
    End Sub

    Private Sub Button_Day_Af_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Day_Af.Click
        ' Same round trip as the previous-day button, one day forward.
        Dim nittyuu As String = MonthCalendar_Nit.SelectionRange.Start
        nittyuu = DateAdd("d", 1, nittyuu)
        MonthCalendar_Nit.SetDate(CDate(nittyuu))
    End Sub

    Private Sub Button_Data_Write_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Data_Write.Click
        ' EndEdit pushes the pending row edit into the dataset first, so the Update that follows
        ' includes it. Update then writes the NITEI_MST table's changes through the table adapter
        ' before the message shows.
        BindingSource_NITEI_MST.EndEdit()
        '　更新
        TableAdapter_NITEI_MST.Update(PriviVexDataSet1.NITEI_MST)
        MsgBox("日程データ変更終了！")
    End Sub


End Class
