' Shows BIHIN master rows through BindingSource_Bihin and, for the code in TextBox_bihin_Code,
' loads that code's J_BIHIN_MOVE rows and J_SYOHIN_USE price rows into two child grids. A change
' of the code text runs Filter_Cng, which reloads both child grids and enables or disables the
' edit panels. Changes to the row position, the type selector or the all-list check run
' Mst_Filter_Cng, which rebuilds the master filter and reloads the photo. The shared bSansyo flag
' keeps that rebuild from replacing the lookup filter while Form_Init positions on a code. Closing
' only hides the form, so the same instance and its loaded data are reused.
Partial Public Class Form_Bihin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every show and hide, including the hide caused by FormClosing, so window state is
    ''' restored or saved and the main toolbar button follows the form's visibility.
    ''' </summary>
    Private Sub Form_Bihin_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            WIN_LOAD(Me)
            Form_Main.ToolStripButton_Bihin.Checked = True
        Else
            WIN_SAVE(Me)
            Form_Main.ToolStripButton_Bihin.Checked = False
        End If
    End Sub

    Private Sub Form_Bihin_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed

    End Sub

    ''' <summary>
    ''' Cancelling the close and hiding instead keeps the form alive; VisibleChanged then does the
    ''' save and toolbar update.
    ''' </summary>
    Private Sub Form_Bihin_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' True only while Form_Init looks up a code in 参照 mode; Mst_Filter_Cng leaves the master
    ''' filter untouched while it is set.
    ''' </summary>
    Private bSansyo As Boolean = False

    ''' <summary>
    ''' Entry point for callers. 追加 starts a new row and 参照 moves to an existing code; any other
    ''' mode only resets the type selector.
    ''' </summary>
    Public Sub Form_Init(ByVal fMode As String, ByVal sCode As String)

        ComboBox_B_Type_Sel.SelectedIndex = 0

        If fMode = "追加" Then
            ' A disabled add button is taken to mean another new row is still unsaved, so a second
            ' add is refused.
            If Button_Add.Enabled = False Then
                MsgBox("別データ追加中です！保存後追加して下さい")
                Exit Sub
            End If
            ' The filter is cleared so the new row stays visible whatever its history or division
            ' flags.
            BindingSource_Bihin.Filter = ""
            New_Add()
        ElseIf fMode = "参照" Then
            ' Setting Position raises PositionChanged, which calls Mst_Filter_Cng; the flag keeps
            ' that call from rebuilding the filter and hiding the row just found.
            bSansyo = True
            BindingSource_Bihin.Filter = "History_Flg='0'"
            Dim iNo As Integer = BindingSource_Bihin.Find("BIHIN_CODE", sCode)
            If 0 <= iNo Then
                BindingSource_Bihin.Position = iNo
            Else
                MsgBox("備品情報が有りません！" & vbCrLf & "コード[" & sCode & "]")
            End If
            bSansyo = False
        End If
    End Sub


    ''' <summary>
    ''' Fills the master table, then fills each selector with a leading blank item followed by the
    ''' non-empty lines of a CRLF-separated list, and finally sets today's ranges and applies the
    ''' first filter.
    ''' </summary>
    Private Sub Form_Bihin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TableAdapter_J_BIHIN.Fill(Me.PriviVexDataSet1.J_BIHIN)
        WIN_LOAD(Me)

        ' 入力候補を設定する 種別
        Dim iLoop As Integer
        ComboBox_B_Type_Sel.Items.Clear()
        ComboBox_Bihin_Type.Items.Clear()
        ComboBox_B_Type_Sel.Items.Add("")
        ComboBox_Bihin_Type.Items.Add("")
        Dim strKakaku As String = CStr(BW_SQL_TextGET("SELECT DISTINCT BIHIN_TYPE FROM J_BIHIN Order By BIHIN_TYPE ASC", "BIHIN_TYPE"))
        ' Splitting can leave empty entries, such as a trailing one after the last CRLF, which the
        ' loop skips so the only blank item is the leading one.
        Dim strKakakus() As String = Split(strKakaku, vbCrLf)
        For iLoop = 0 To strKakakus.Length - 1
            If strKakakus(iLoop) <> "" Then
                ComboBox_B_Type_Sel.Items.Add(strKakakus(iLoop))
                ComboBox_Bihin_Type.Items.Add(strKakakus(iLoop))
            End If
        Next

        ComboBox_Bihin_Name.Items.Clear()
        ComboBox_Bihin_Name.Items.Add("")
        strKakaku = CStr(BW_Syohin_ListGET("備品"))
        strKakakus = Split(strKakaku, vbCrLf)
        For iLoop = 0 To strKakakus.Length - 1
            If strKakakus(iLoop) <> "" Then
                ComboBox_Bihin_Name.Items.Add(strKakakus(iLoop))
            End If
        Next

        ' Names already stored in J_BIHIN are appended after the list from BW_Syohin_ListGET, so
        ' both sources are offered.
        strKakaku = CStr(BW_SQL_TextGET("SELECT DISTINCT BIHIN_NAME FROM J_BIHIN Order By BIHIN_NAME ASC", "BIHIN_NAME"))
        strKakakus = Split(strKakaku, vbCrLf)
        For iLoop = 0 To strKakakus.Length - 1
            If strKakakus(iLoop) <> "" Then
                ComboBox_Bihin_Name.Items.Add(strKakakus(iLoop))
            End If
        Next
 
        ComboBox_Y_Day_Kubun.Items.Clear()
        ComboBox_Y_Day_Kubun.Items.Add("")
        strKakaku = CStr(BW_DaySel_PuruS_ListGET())
        strKakakus = Split(strKakaku, vbCrLf)
        For iLoop = 0 To strKakakus.Length - 1
            If strKakakus(iLoop) <> "" Then
                ComboBox_Y_Day_Kubun.Items.Add(strKakakus(iLoop))
            End If
        Next

        ComboBox_Y_Simebi.Items.Clear()
        ComboBox_Y_Simebi.Items.Add("")
        strKakaku = CStr(BW_PuruB_ListGET("閉日2"))
        strKakakus = Split(strKakaku, vbCrLf)
        For iLoop = 0 To strKakakus.Length - 1
            If strKakakus(iLoop) <> "" Then
                ComboBox_Y_Simebi.Items.Add(strKakakus(iLoop))
            End If
        Next


        ComboBox_Y_Month.Items.Clear()
        ComboBox_Y_Month.Items.Add("")
        strKakaku = PuruDataGet_YearMonth()
        strKakakus = Split(strKakaku, vbCrLf)
        For iLoop = 0 To strKakakus.Length - 1
            If strKakakus(iLoop) <> "" Then
                ComboBox_Y_Month.Items.Add(strKakakus(iLoop))
            End If
        Next
        ' Takes the first seven characters of the current date-time text, which is the year and
        ' month part when dates are written as year/month/day.
        ComboBox_Y_Month.Text = Mid(Now, 1, 7)

        ' Both ends of the movement range start as today, the first ten characters of the current
        ' date-time text.
        TextBox_YO_Start.Text = Mid(Now, 1, 10)
        TextBox_YO_End.Text = Mid(Now, 1, 10)
        Mst_Filter_Cng()
    End Sub
    ''' <summary>
    ''' Rebuilds the master filter from the selectors and shows the current row's photo. It runs on
    ''' every position change, so the photo follows the selected row.
    ''' </summary>
    Private Sub Mst_Filter_Cng()
        '商品マスタfilter

        Dim strBIHIN_TYPE As String = ComboBox_B_Type_Sel.Text
 
        If Not bSansyo Then
            BindingSource_Bihin.Filter = "History_Flg='0'"
            If strBIHIN_TYPE <> "" Then
                ' Single quotes are doubled for the filter expression, so a type of O'B becomes
                ' BIHIN_TYPE='O''B'.
                BindingSource_Bihin.Filter &= " And BIHIN_TYPE='" & strBIHIN_TYPE.Replace("'", "''") & "'"
            End If

            '区分内容 0=自社 1=協力会社
            If CheckBox_List_All.Checked = False Then
                ' Unless every row is requested, only Division_Flg 0 rows are listed.
                BindingSource_Bihin.Filter &= " And Division_Flg='0'"
            End If
        End If

        '写真データ
        Dim strFileName As String = TextBox_File_Name.Text
        ' NOTHING.jpg in FilePath is shown when no file name is set or the named file does not
        ' exist.
        Dim strFileNameS As String = FilePath + "NOTHING.jpg"
        If TextBox_File_Name.Text <> "" Then
            If My.Computer.FileSystem.FileExists(FilePath + strFileName) Then
                strFileNameS = FilePath + strFileName
            End If
        End If
        Dim oOld As Image = PictureBox_Bihin.Image
        ' Drawing a copy and disposing the file-backed bitmap releases the file handle, so the
        ' photo file can later be replaced.
        Using oImage As New Bitmap(strFileNameS)
            PictureBox_Bihin.Image = New Bitmap(oImage)
        End Using
        ' The previous image is disposed only after the box holds the new one, so the box never
        ' points at a disposed image.
        If oOld IsNot Nothing Then oOld.Dispose()

    End Sub

    Private Sub BindingSource_Bihin_PositionChanged(sender As Object, e As EventArgs) Handles BindingSource_Bihin.PositionChanged
        Mst_Filter_Cng()
    End Sub
 
    Private Sub ComboBox_B_Type_Sel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_B_Type_Sel.SelectedIndexChanged
        Mst_Filter_Cng()
    End Sub

    Private Sub CheckBox_List_All_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_List_All.CheckedChanged
        Mst_Filter_Cng()
    End Sub
    ''' <summary>
    ''' Reloads movement rows for the current code between the start and end days, applies the grid
    ''' filter and totals the visible rows. With either day empty it returns before changing
    ''' anything.
    ''' </summary>
    Public Sub Keltuka_Grid_Reflesh()
        Dim strBIHIN_CODE As String = TextBox_bihin_Code.Text

        If TextBox_YO_Start.Text = "" Or TextBox_YO_End.Text = "" Then
            Exit Sub
        End If

        Dim strYO_Sel_StartDAY As String = TextBox_YO_Start.Text
        Dim strYO_Sel_EndDAY As String = TextBox_YO_End.Text
        ' One day is added so the fill includes movements on the end day itself; an end day of the
        ' 31st is passed as the 1st of the next month.
        strYO_Sel_EndDAY = DateAdd("d", 1, CDate(strYO_Sel_EndDAY))
        If strYO_Sel_StartDAY <> "" And strYO_Sel_EndDAY <> "" Then
            If strYO_Sel_StartDAY <= strYO_Sel_EndDAY Then
                Me.TableAdapter_J_BIHIN_MOVE.FillBy_bCodeDayDay(Me.PriviVexDataSet1.J_BIHIN_MOVE, strBIHIN_CODE, strYO_Sel_StartDAY, strYO_Sel_EndDAY)
            End If
        End If

        'フィルター
        BindingSource_B_Idou.Filter = "History_Flg='0' And NITEI_CODE IS NOT NULL And NITEI_CODE <> ''"

        ' The filter starts with current rows that have a NITEI_CODE, then each optional condition
        ' is ANDed on.
        Dim strYO_Sel_DAY_KUBUN As String = ComboBox_Y_Day_Kubun.Text
        If strYO_Sel_DAY_KUBUN <> "" Then
            BindingSource_B_Idou.Filter &= " And DAY_CLASS = '" & ComboBox_Y_Day_Kubun.Text.Replace("'", "''") & "'"
        End If

        If CheckBox_Y_Genba.Checked = True Then
            BindingSource_B_Idou.Filter &= " And BIHIN_END_FLG = 'False'"
        End If

        If CheckBox_Y_Sime.Checked = True Then
            BindingSource_B_Idou.Filter &= " And BIHIN_SHIME_FLG = 'False'"
        End If

        '件数
        TextBox_K_CNT.Text = CStr(DataGridView_B_Move.RowCount)
        '実　売上　回収
        TextBox_JITU_URI.Text = ""
        ' Totals are cleared first, so a range with no rows leaves all three boxes blank.
        TextBox_JITU_KAI.Text = ""
        TextBox_JITU_KEI.Text = ""
        ' DBNull cells are skipped. With sales 5000 and collection 3000 the boxes show 5000, 3000
        ' and 2000.
        Dim workUri As Double
        Dim workKai As Double
        For LpC As Integer = 0 To DataGridView_B_Move.RowCount - 1
            If IsDBNull(DataGridView_B_Move.Rows(LpC).Cells("C_JITU_URI").Value) = False Then
                workUri += CDbl(DataGridView_B_Move.Rows(LpC).Cells("C_JITU_URI").Value)
            End If
            If IsDBNull(DataGridView_B_Move.Rows(LpC).Cells("C_JITU_KAI").Value) = False Then
                workKai += CDbl(DataGridView_B_Move.Rows(LpC).Cells("C_JITU_KAI").Value)
            End If
        Next
        If workUri <> 0 Then
            TextBox_JITU_URI.Text = CStr(workUri)
        End If

        If workKai <> 0 Then
            TextBox_JITU_KAI.Text = CStr(workKai)
        End If
        ' The balance is shown when either total is non-zero; collection 3000 alone gives a
        ' balance of -3000, while the sales box stays blank.
        If workUri <> 0 Or workKai <> 0 Then
            TextBox_JITU_KEI.Text = CStr(workUri - workKai)
        End If

    End Sub

    ''' <summary>
    ''' Sets the range from the period pickers or from the selected month and closing day, writes
    ''' the days into the range boxes and reloads the movements.
    ''' </summary>
    Private Sub Button_Y_Day_Set_Click(sender As Object, e As EventArgs) Handles Button_Y_Day_Set.Click
        '予約日　初期
        Dim starDay As String = Mid(Now, 1, 10)
        Dim finDay As String = Mid(Now, 1, 10)

        '日付 単独指定　閉日用
        Dim sLDay As String = ""

        If RadioButton_SEL_KIKAN.Checked Then
            starDay = Mid(DateTimePicker_K_ST.Value, 1, 10)
            finDay = Mid(DateTimePicker_K_ED.Value, 1, 10)

        ElseIf RadioButton_SEL_Tuki.Checked Then

            If ComboBox_Y_Month.Text = "" Then
                MsgBox("年月が未設定です。")
                Exit Sub
            End If
            Dim sTukiDay As String = ComboBox_Y_Month.Text
            If RadioButton_SEL_Tuki.Checked Then
                sLDay = ComboBox_Y_Simebi.Text
            End If
            ' Blank or 末日 means the whole calendar month: day 1 of the month, plus one month,
            ' minus one day.
            If sLDay = "" Or sLDay = "末日" Then
                starDay = sTukiDay & "/01"
                finDay = DateAdd("m", 1, CDate(starDay))
                '末日
                finDay = DateAdd("d", -1, CDate(finDay))
            ElseIf IsNumeric(sLDay) Then
                ' A numeric closing day ends the range on the closing date returned for the
                ' selected month. The range starts the day after the closing date for the previous
                ' month, so consecutive months do not overlap.
                sLDay = Sime_Day_Get(CDate(sTukiDay & "/01"), sLDay)
                starDay = Sime_Day_Get(DateAdd("m", -1, CDate(sLDay)), ComboBox_Y_Simebi.Text)
                starDay = DateAdd("d", +1, CDate(starDay))
                finDay = sLDay
            End If
        End If
        ' Only the first ten characters are kept, so any time part is dropped before the text is
        ' used as a date.
        TextBox_YO_Start.Text = Mid(starDay, 1, 10)
        TextBox_YO_End.Text = Mid(finDay, 1, 10)

        Keltuka_Grid_Reflesh()
    End Sub

    Private Sub ComboBox_Y_Day_Kubun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Y_Day_Kubun.SelectedIndexChanged
        Keltuka_Grid_Reflesh()
    End Sub

    Private Sub CheckBox_Y_Genba_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Y_Genba.CheckedChanged
        Keltuka_Grid_Reflesh()
    End Sub

    Private Sub CheckBox_Y_Sime_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Y_Sime.CheckedChanged
        Keltuka_Grid_Reflesh()
    End Sub

    ''' <summary>
    ''' Reloads the J_SYOHIN_USE rows whose parent code is the current code and shows only those
    ''' with History_Flg 0.
    ''' </summary>
    Public Sub Tanka_Grid_Reflesh()
        Dim strBIHIN_CODE As String = TextBox_bihin_Code.Text
        Me.TableAdapter_J_SYOHIN_USE.FillByOyaCode(Me.PriviVexDataSet1.J_SYOHIN_USE, strBIHIN_CODE)
        BindingSource_Tanka.Filter = "History_Flg='0'"
    End Sub
    ''' <summary>
    ''' An empty code disables the header panel and tabs, so child rows cannot be edited without a
    ''' master row.
    ''' </summary>
    Private Sub Filter_Cng()
        Dim strCode As String = TextBox_bihin_Code.Text
        Keltuka_Grid_Reflesh()
        Tanka_Grid_Reflesh()
        If strCode = "" Then
            Panel_Head.Enabled = False
            TabControl1.Enabled = False
        Else
            Panel_Head.Enabled = True
            TabControl1.Enabled = True
        End If

    End Sub

    Private Sub TextBox_bihin_Code_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_bihin_Code.TextChanged
        Filter_Cng()
    End Sub


    ''' <summary>
    ''' Needs a current code. The chosen file is copied into FilePath under the code as a prefix, so
    ''' code B1 and file a.jpg give B1_a.jpg.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim openFileDialog1 As New OpenFileDialog
        Dim strFileName As String


        If TextBox_bihin_Code.Text = "" Then
            Exit Sub
        End If

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            If openFileDialog1.FileName <> "" Then
                strFileName = TextBox_bihin_Code.Text & "_" & openFileDialog1.SafeFileName
                FileCopy(openFileDialog1.FileName, FilePath + strFileName)
                TextBox_File_Name.Text = strFileName
                ' Commits the new file name to the bound row before the photo is reloaded from it.
                BindingSource_Bihin.EndEdit()
                Mst_Filter_Cng()
            End If
        End If
    End Sub



    ''' <summary>
    ''' Edits are committed to the table and written back through the adapter, then both grids are
    ''' reloaded from the database.
    ''' </summary>
    Private Sub Button_T_UP_Click(sender As Object, e As EventArgs) Handles Button_T_UP.Click
        BindingSource_Tanka.EndEdit()
        Me.TableAdapter_J_SYOHIN_USE.Update(Me.PriviVexDataSet1.J_SYOHIN_USE)

        Filter_Cng()
        MsgBox("商品単価を登録しました")
    End Sub

End Class
