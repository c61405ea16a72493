' Lets the user assign vehicles, subcontractors, staff, equipment and other resources to the
' selected work-plan row in DataGridView_S_Yotei by dragging pipe-separated text onto the grid or
' its slot boxes, and add plan rows by double-click or button. Both drop handlers first make the
' target row current and then pass the text to Yotei_Drop_Set. Yotei_Drop_Set fills the single
' vehicle slot, the single subcontractor slot, or the first free staff slot, and then ends the
' edit on BindingSource_N_SYOHIN. The clear handlers work the other way round: they delete the
' matching row from the resource's binding source and blank the slot boxes, or open a selector
' when the slot is already empty.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form


#Region "作業予定管理処理"

    ''' <summary>
    ''' Accepts a drag as a copy only when its text begins with one of the six kind words. Mid takes
    ''' the first two or three characters, so a prefix such as "車両SEL" also passes as "車両". Any
    ''' other drag keeps the default effect, and no DragDrop event follows on these controls.
    ''' </summary>
    Private Sub DataGridView_S_Yotei_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView_S_Yotei.DragEnter, TextBox_Yotei_sCode4.DragEnter, TextBox_Yotei_sCode3.DragEnter, TextBox_Yotei_sCode2.DragEnter, TextBox_Yotei_sCode1.DragEnter, TextBox_Yotei_sName6.DragEnter, TextBox_Yotei_sName5.DragEnter, TextBox_Yotei_sName4.DragEnter, TextBox_Yotei_sName3.DragEnter, TextBox_Yotei_sName2.DragEnter, TextBox_Yotei_sName1.DragEnter, TextBox_Yotei_sCode5.DragEnter, TextBox_Yotei_sCode6.DragEnter
        If e.Data.GetDataPresent("Text") Then
            If Mid(e.Data.GetData("Text"), 1, 2) = "車両" Or
               Mid(e.Data.GetData("Text"), 1, 2) = "社員" Or
               Mid(e.Data.GetData("Text"), 1, 2) = "備品" Or
               Mid(e.Data.GetData("Text"), 1, 3) = "その他" Or
               Mid(e.Data.GetData("Text"), 1, 3) = "出来高" Or
                Mid(e.Data.GetData("Text"), 1, 2) = "下請" Then
                e.Effect = DragDropEffects.Copy
            End If
        End If
    End Sub

    Private Sub DataGridView_S_Yotei_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView_S_Yotei.DragDrop
        ' The drag arguments carry screen coordinates, so they must be converted to grid client
        ' coordinates before the hit test. A drop on a header or on the empty area gives RowIndex
        ' -1 and is ignored.
        Dim p As System.Drawing.Point = DataGridView_S_Yotei.PointToClient(New Point(e.X, e.Y))
        Dim HI As System.Windows.Forms.DataGridView.HitTestInfo = DataGridView_S_Yotei.HitTest(p.X, p.Y)
        Dim Syain_Name As String
        Dim d() As String
        Dim id As Integer
        Dim Find_Position As Integer

        If e.Data.GetDataPresent("Text") And HI.RowIndex >= 0 Then

            ' The row under the cursor becomes the binding source's current row before
            ' Yotei_Drop_Set runs, because that method reads NYS_OYA and NYS_SYOHIN_NAME from
            ' CurrentRow. Without this step the drop would apply to whichever row was current
            ' before.
            id = DataGridView_S_Yotei.Rows(HI.RowIndex).Cells("nsID").Value
            Find_Position = BindingSource_N_SYOHIN.Find("ID", id)
            BindingSource_N_SYOHIN.Position = Find_Position
            DataGridView_S_Yotei.Rows(HI.RowIndex).Selected = True

            d = Split(e.Data.GetData("Text"), "|")
            Syain_Name = d(0)
            ' The result of the drop is not checked here; any refusal has already been reported by
            ' a message box.
            Yotei_Drop_Set(e.Data.GetData("Text"))

        End If
    End Sub

    Private Sub TextBox_Yotei_Uke_Name_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles TextBox_Yotei_sName6.DragDrop, TextBox_Yotei_sName5.DragDrop, TextBox_Yotei_sName3.DragDrop, TextBox_Yotei_sName4.DragDrop, TextBox_Yotei_cCode.DragDrop, TextBox_Yotei_Uke_Name.DragDrop, TextBox_Yotei_Uke_Code.DragDrop, TextBox_Yotei_sCode6.DragDrop, TextBox_Yotei_sName2.DragDrop, TextBox_Yotei_sName1.DragDrop, TextBox_Yotei_sCode5.DragDrop, TextBox_Yotei_sCode4.DragDrop, TextBox_Yotei_sCode3.DragDrop,
        TextBox_Yotei_sCode2.DragDrop, TextBox_Yotei_sCode1.DragDrop, TextBox_Yotei_cName.DragDrop

        Dim Syain_Name As String
        Dim d() As String

        ' The operators parse as (A And B) AndAlso C, so the Index test runs only after CurrentRow
        ' has been confirmed to be non-Nothing. These boxes always act on the row that is already
        ' current and do not hit-test.
        If e.Data.GetDataPresent("Text") And DataGridView_S_Yotei.CurrentRow IsNot Nothing AndAlso DataGridView_S_Yotei.CurrentRow.Index >= 0 Then

            d = Split(e.Data.GetData("Text"), "|")
            Syain_Name = d(0)
            Yotei_Drop_Set(e.Data.GetData("Text"))
        End If
    End Sub


    ''' <summary>
    ''' Returns "" on success and on refusals that are only shown as a message, and "ERR" on the
    ''' refusals that the existing comment names. The text must have at least four "|" fields,
    ''' kind|name|code|display, or the indexing raises an error. For example, "下請SEL||U1|Name"
    ''' writes U1 to the code box and Name to the name box.
    ''' </summary>
    Private Function Yotei_Drop_Set(eData As String) As String
        Yotei_Drop_Set = ""

        Dim ss() As String
        Dim Syain_Name As String
        Dim Syain_Code As String
        Dim Syain_Uke_Name As String
        Dim Syain_Uke_Code As String
        Dim oya As String
        Dim Sagyo As String

        ss = Split(eData, "|")
        Syain_Name = ss(0)
        Syain_Uke_Name = ss(1)
        Syain_Code = ss(2)
        Syain_Uke_Code = ss(3)

        ' NYS_SYOHIN_NAME is compared with the second drop field in the vehicle branch.
        oya = DataGridView_S_Yotei.CurrentRow.Cells("NYS_OYA").Value
        Sagyo = DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYOHIN_NAME").Value

        '********* 車両を設定 *********
        If Syain_Name = "車両" Or Syain_Name = "車両SEL" Then
            ' A vehicle must match the work item's product name. This refusal and a full slot
            ' return "ERR". Every other refusal shows a message and returns "".
            If Sagyo <> Syain_Uke_Name Then
                MsgBox("車両の種類が違います！(" & Sagyo & "|" & Syain_Uke_Name & ")")
                Yotei_Drop_Set = "ERR"
                Exit Function
            End If
            If TextBox_Yotei_cCode.Text <> "" Then
                MsgBox("車両を設定する空きが有りません！")
                Yotei_Drop_Set = "ERR"
                Exit Function
            End If
            ' Car_Data_Set runs while the vehicle boxes are still empty. A non-empty result leaves
            ' them empty and returns "".
            If Car_Data_Set() <> "" Then Exit Function

            TextBox_Yotei_cCode.Text = Syain_Code
            TextBox_Yotei_cName.Text = Syain_Uke_Code

            '********* 下請を設定 *********
        ElseIf Syain_Name = "下請" Or Syain_Name = "下請SEL" Then


            ' The subcontractor branch has no product-name check, so the name field may be empty,
            ' as in the text that Uke_Data_Make builds.
            If TextBox_Yotei_Uke_Code.Text <> "" Then
                MsgBox("下請を設定する空きが有りません！")
                Yotei_Drop_Set = "ERR"
                Exit Function
            End If
            ' A non-empty result from Uke_Data_Set leaves the boxes untouched, and the function
            ' still returns "".
            If Uke_Data_Set() <> "" Then Exit Function

            TextBox_Yotei_Uke_Code.Text = Syain_Code
            TextBox_Yotei_Uke_Name.Text = Syain_Uke_Code


            '********* 社員を設定 *********
        ElseIf Syain_Name = "社員" Or Syain_Name = "備品" Or
            Syain_Name = "社員SEL" Or Syain_Name = "備品SEL" Or
            Syain_Name = "その他" Or Syain_Name = "出来高" Then

            ' The six slots are tried in order and the first one with an empty code is taken. With
            ' slots 1 and 2 filled, a drop goes to slot 3. When all six are full the drop is
            ' refused, and drops never reach slot 7.
            If TextBox_Yotei_sCode1.Text = "" Then
                TextBox_Yotei_sCode1.Text = Syain_Code
                TextBox_Yotei_sName1.Text = Syain_Uke_Code
            ElseIf TextBox_Yotei_sCode2.Text = "" Then
                TextBox_Yotei_sCode2.Text = Syain_Code
                TextBox_Yotei_sName2.Text = Syain_Uke_Code
            ElseIf TextBox_Yotei_sCode3.Text = "" Then
                TextBox_Yotei_sCode3.Text = Syain_Code
                TextBox_Yotei_sName3.Text = Syain_Uke_Code
            ElseIf TextBox_Yotei_sCode4.Text = "" Then
                TextBox_Yotei_sCode4.Text = Syain_Code
                TextBox_Yotei_sName4.Text = Syain_Uke_Code
            ElseIf TextBox_Yotei_sCode5.Text = "" Then
                TextBox_Yotei_sCode5.Text = Syain_Code
                TextBox_Yotei_sName5.Text = Syain_Uke_Code
            ElseIf TextBox_Yotei_sCode6.Text = "" Then
                TextBox_Yotei_sCode6.Text = Syain_Code
                TextBox_Yotei_sName6.Text = Syain_Uke_Code
            Else
                MsgBox("管理に設定する空きが有りません！")
                Yotei_Drop_Set = "ERR"
                Exit Function
            End If
            ' Only the plain "社員" kind calls Syain_Data_Set; the SEL and other kinds skip it. The
            ' slot has already been written at this point, so a non-empty result still leaves the
            ' code and name in the boxes and only ends the edit.
            If Syain_Name = "社員" Then
                If Syain_Data_Set() <> "" Then
                    BindingSource_N_SYOHIN.EndEdit()
                    Exit Function
                End If
            End If

        End If

        ' Also reached by a kind that matches no branch, which writes nothing and returns "".
        BindingSource_N_SYOHIN.EndEdit()
    End Function
 

    'クリックされたセル(下請）の処理
    Private Sub Button_Yotei_Uke_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_Uke.Click, TextBox_Yotei_Uke_Code.DoubleClick, TextBox_Yotei_Uke_Name.DoubleClick
        Dim ii As Integer
        Dim Saved_Cond As String


        ' An empty slot opens the subcontractor selector instead of clearing anything.
        If TextBox_Yotei_Uke_Code.Text = "" Then
            UkeSel_Open()
            Exit Sub
        End If


        TabControl_Sel_Mode.SelectTab("下請")


        ' The filter is captured before the Find and RemoveCurrent, and assigned back afterwards.
        Saved_Cond = BindingSource_N_SITAUKE.Filter
        ii = BindingSource_N_SITAUKE.Find("Uke_Code", TextBox_Yotei_Uke_Code.Text)
        If ii >= 0 Then
            BindingSource_N_SITAUKE.Position = ii
            BindingSource_N_SITAUKE.RemoveCurrent()
        Else
            MsgBox("下請け会社データが見つかりません！")
        End If
        ' The boxes are blanked whether or not the row was found.
        TextBox_Yotei_Uke_Code.Text = ""
        TextBox_Yotei_Uke_Name.Text = ""
        BindingSource_N_SYOHIN.EndEdit()
        BindingSource_N_SITAUKE.Filter = Saved_Cond

    End Sub


    'クリックされたセル(車両）の処理
    Private Sub Button_Yotei_C_Cls_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_C_Cls.Click, TextBox_Yotei_cCode.DoubleClick, TextBox_Yotei_cName.DoubleClick
        Dim ii As Integer

        ' Same pattern as the subcontractor clear, but the lookup is in BindingSource_C_YOTEI by
        ' Car_Code and no filter is saved.
        If TextBox_Yotei_cCode.Text = "" Then
            CarSel_Open()
            Exit Sub
        End If


        TabControl_Sel_Mode.SelectTab("車両")


        ii = BindingSource_C_YOTEI.Find("Car_Code", TextBox_Yotei_cCode.Text)
        If ii >= 0 Then
            BindingSource_C_YOTEI.Position = ii
            BindingSource_C_YOTEI.RemoveCurrent()
        Else
            MsgBox("車両データが見つかりません！")
        End If
        TextBox_Yotei_cCode.Text = ""
        TextBox_Yotei_cName.Text = ""
        BindingSource_N_SYOHIN.EndEdit()

    End Sub


    'クリックされたセル(社員）の処理
    Private Function Syain_Cls_BF(fCode As String) As Object
        Dim ii As Integer
        Syain_Cls_BF = ""

        If fCode = "" Then
            SyainSel_Open()
            Syain_Cls_BF = "OPEN"
            Exit Function
        End If

        If Mid(fCode, 1, 1) = "S" Then

            TabControl_Sel_Mode.SelectTab("社員")

            ii = BindingSource_S_YOTEI.Find("SYAIN_Code", fCode)
            If ii >= 0 Then
                BindingSource_S_YOTEI.Position = ii
                BindingSource_S_YOTEI.RemoveCurrent()
            Else
                Syain_Cls_BF = "社員"
            End If
        ElseIf Mid(fCode, 1, 1) = "B" Then

            TabControl_Sel_Mode.SelectTab("備品")


            ii = BindingSource_B_Move.Find("BIHIN_Code", fCode)
            If ii >= 0 Then
                BindingSource_B_Move.Position = ii
                BindingSource_B_Move.RemoveCurrent()
            End If
        ElseIf Mid(fCode, 1, 1) = "N" Then

            ' "_T" is tested first, so a code containing both markers is handled as その他. An N code
            ' with neither marker removes nothing.
            If InStr(fCode, "_T") <> 0 Then
                TabControl_Sel_Mode.SelectTab("その他")

                ii = BindingSource_N_Other.Find("NOTHER_SERIAL", fCode)
                If ii >= 0 Then
                    BindingSource_N_Other.Position = ii
                    BindingSource_N_Other.RemoveCurrent()
                End If
            ElseIf InStr(fCode, "_D") <> 0 Then
                TabControl_Sel_Mode.SelectTab("出来高")

                ii = BindingSource_N_BUAI.Find("BUAI_SERIAL", fCode)
                If ii >= 0 Then
                    BindingSource_N_BUAI.Position = ii
                    BindingSource_N_BUAI.RemoveCurrent()
                End If
            End If
        End If
        ' Builds the message from the kind word, for example "社員データが見つかりません！".
        If Syain_Cls_BF <> "" Then
            MsgBox(Syain_Cls_BF & "データが見つかりません！")
        End If

    End Function
    Private Sub Button_Yotei_S1_Cls_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_S1_Cls.Click, TextBox_Yotei_sCode1.DoubleClick, TextBox_Yotei_sName1.DoubleClick
        ' Any non-empty result leaves the slot as it is. An empty slot gives "OPEN", which means
        ' the selector was opened.
        If Syain_Cls_BF(TextBox_Yotei_sCode1.Text) <> "" Then Exit Sub

        TextBox_Yotei_sCode1.Text = ""
        TextBox_Yotei_sName1.Text = ""
        BindingSource_N_SYOHIN.EndEdit()


    End Sub
    Private Sub Button_Yotei_S2_Cls_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_S2_Cls.Click, TextBox_Yotei_sCode2.DoubleClick, TextBox_Yotei_sName2.DoubleClick
        ' Same as slot 1, for slot 2.
        If Syain_Cls_BF(TextBox_Yotei_sCode2.Text) <> "" Then Exit Sub

        TextBox_Yotei_sCode2.Text = ""
        TextBox_Yotei_sName2.Text = ""
        BindingSource_N_SYOHIN.EndEdit()


    End Sub
    Private Sub Button_Yotei_S3_Cls_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_S3_Cls.Click, TextBox_Yotei_sCode3.DoubleClick, TextBox_Yotei_sName3.DoubleClick
        ' Same as slot 1, for slot 3.
        If Syain_Cls_BF(TextBox_Yotei_sCode3.Text) <> "" Then Exit Sub

        TextBox_Yotei_sCode3.Text = ""
        TextBox_Yotei_sName3.Text = ""
        BindingSource_N_SYOHIN.EndEdit()


    End Sub
    Private Sub Button_Yotei_S4_Cls_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_S4_Cls.Click, TextBox_Yotei_sCode4.DoubleClick, TextBox_Yotei_sName4.DoubleClick
        ' Same as slot 1, for slot 4.
        If Syain_Cls_BF(TextBox_Yotei_sCode4.Text) <> "" Then Exit Sub

        TextBox_Yotei_sCode4.Text = ""
        TextBox_Yotei_sName4.Text = ""
        BindingSource_N_SYOHIN.EndEdit()


    End Sub
    Private Sub Button_Yotei_S5_Cls_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_S5_Cls.Click, TextBox_Yotei_sCode5.DoubleClick, TextBox_Yotei_sName5.DoubleClick
        ' Same as slot 1, for slot 5.
        If Syain_Cls_BF(TextBox_Yotei_sCode5.Text) <> "" Then Exit Sub

        TextBox_Yotei_sCode5.Text = ""
        TextBox_Yotei_sName5.Text = ""
        BindingSource_N_SYOHIN.EndEdit()


    End Sub
    Private Sub Button_Yotei_S6_Cls_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_S6_Cls.Click, TextBox_Yotei_sCode6.DoubleClick, TextBox_Yotei_sName6.DoubleClick
        ' Same as slot 1, for slot 6.
        If Syain_Cls_BF(TextBox_Yotei_sCode6.Text) <> "" Then Exit Sub

        TextBox_Yotei_sCode6.Text = ""
        TextBox_Yotei_sName6.Text = ""
        BindingSource_N_SYOHIN.EndEdit()


    End Sub
    Private Sub Button_Yotei_S7_Cls_Click(sender As System.Object, e As System.EventArgs) Handles Button_Yotei_S7_Cls.Click, TextBox_Yotei_sCode7.DoubleClick, TextBox_Yotei_sName7.DoubleClick
        ' Slot 7 is only cleared here; Yotei_Drop_Set never fills it.
        If Syain_Cls_BF(TextBox_Yotei_sCode7.Text) <> "" Then Exit Sub

        TextBox_Yotei_sCode7.Text = ""
        TextBox_Yotei_sName7.Text = ""
        BindingSource_N_SYOHIN.EndEdit()


    End Sub

    ''' <summary>
    ''' Adds a plan row copied from the double-clicked main-grid row, using the current schedule
    ''' code, day class and start and end times.
    ''' </summary>
    Private Sub DataGridView_Main_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Main.CellDoubleClick
        Dim Oya As String
        Dim nCode As String
        Dim Data_Class As String
        Dim Sagyo_Code As String


        nCode = TextBox_N_NITEI_CODE.Text
        Data_Class = ComboBox_Day_Class.Text


        If e.RowIndex >= 0 Then

            Sagyo_Code = DataGridView_Main.Rows(e.RowIndex).Cells("SYOHIN_CODE").Value
            Oya = DataGridView_Main.Rows(e.RowIndex).Cells("OYA").Value


            ' The cells are written through DataGridView_S_Yotei.CurrentRow, so this relies on
            ' AddNew leaving the new row current in that grid. EndEdit then commits the row.
            BindingSource_N_SYOHIN.AddNew()
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_NITEI_CODE").Value = nCode
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYOHIN_CODE").Value = Sagyo_Code
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_HISTORY_FLG").Value = "0"
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_DIVISION_FLG").Value = "0"
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_ENTRY_DAY").Value = Now()
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_OYA").Value = Oya
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_DAY_CLASS").Value = Data_Class
            DataGridView_S_Yotei.CurrentRow.Cells("TIME_START").Value = ComboBox_Start_Time.Text
            DataGridView_S_Yotei.CurrentRow.Cells("TIME_END").Value = ComboBox_End_Time.Text
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYOHIN_NAME").Value = DataGridView_Main.Rows(e.RowIndex).Cells("SYOHIN_NAME").Value
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SAGYO_NAME").Value = DataGridView_Main.Rows(e.RowIndex).Cells("SAGYO_NAME").Value
            ' The counts start at 0 and are raised by kind. 車両 sets one vehicle and one person, 社員
            ' sets one person, 備品 sets one item, and any other kind keeps all three at 0.
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYASU").Value = "0"
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_NINZU").Value = "0"
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_KOSU").Value = "0"
            If Oya = "車両" Then
                DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYASU").Value = "1"
                DataGridView_S_Yotei.CurrentRow.Cells("NYS_NINZU").Value = "1"
            ElseIf Oya = "社員" Then
                DataGridView_S_Yotei.CurrentRow.Cells("NYS_NINZU").Value = "1"
            ElseIf Oya = "備品" Then
                DataGridView_S_Yotei.CurrentRow.Cells("NYS_KOSU").Value = "1"
            End If
            BindingSource_N_SYOHIN.EndEdit()


        End If

    End Sub

    ''' <summary>
    ''' Adds a free-form plan row whose product code is always "9999".
    ''' </summary>
    Private Sub Button_S_ADD_Click(sender As System.Object, e As System.EventArgs) Handles Button_S_ADD.Click
        Dim Oya As String
        Dim nCode As String
        Dim Data_Class As String
        Dim Sagyo_Name As String
        Dim Syohin_Name As String
        Dim Sagyo_Code As String = "9999"


        Oya = ComboBox_S_ADD_Bunrui.Text
        Syohin_Name = TextBox_S_ADD_Syohin.Text
        Sagyo_Name = TextBox_S_ADD_Sagyo.Text
        nCode = TextBox_N_NITEI_CODE.Text
        Data_Class = ComboBox_Day_Class.Text

        ' The checks run in order: kind, then product name, then schedule code. The first one that
        ' fails stops the add with its own message.
        If Oya = "" Then
            MsgBox("管理用の分類は必須です、選択に無い場合は作成して下さい。" & vbNewLine & "処理を中止ます！")
            Exit Sub
        ElseIf Syohin_Name = "" Then
            MsgBox("商品名は必須です。" & vbNewLine & "処理を中止ます！")
            Exit Sub
        ElseIf nCode = "" Then
            MsgBox("予定の仮登録前は追加できません、保存ボタンを1度押して下さい")
            Exit Sub
        End If


        ' Only an explicit Yes continues.
        If MsgBox("通常商品以外の予定を追加します、よろしいですか？", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub


        ' Builds the same row as the double-click path, except that TIME_START and TIME_END are
        ' not set here.
        BindingSource_N_SYOHIN.AddNew()
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_NITEI_CODE").Value = nCode
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYOHIN_CODE").Value = Sagyo_Code
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_HISTORY_FLG").Value = "0"
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_DIVISION_FLG").Value = "0"
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_ENTRY_DAY").Value = Now()
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_OYA").Value = Oya
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_DAY_CLASS").Value = Data_Class
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYOHIN_NAME").Value = Syohin_Name
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_SAGYO_NAME").Value = Sagyo_Name
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYASU").Value = "0"
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_NINZU").Value = "0"
        DataGridView_S_Yotei.CurrentRow.Cells("NYS_KOSU").Value = "0"
        If Oya = "車両" Then
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_SYASU").Value = "1"
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_NINZU").Value = "1"
        ElseIf Oya = "社員" Then
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_NINZU").Value = "1"
        ElseIf Oya = "備品" Then
            DataGridView_S_Yotei.CurrentRow.Cells("NYS_KOSU").Value = "1"
        End If
        BindingSource_N_SYOHIN.EndEdit()

    End Sub

    ''' <summary>
    ''' Assigns a subcontractor to the current plan row and adds a matching row to
    ''' BindingSource_N_SITAUKE. Returns "ERR" when no row is current or when the slot step returns
    ''' non-empty.
    ''' </summary>
    Public Function Uke_Data_Make(uCode As String, uName As String) As String
        Uke_Data_Make = ""

        If DataGridView_S_Yotei.CurrentRow Is Nothing OrElse DataGridView_S_Yotei.CurrentRow.Index < 0 Then
            MsgBox("作業予定が未設定です！")
            Uke_Data_Make = "ERR"
            Exit Function
        End If


        ' Builds the four-field drop text with an empty second field, so uCode lands in the code
        ' box and uName in the name box. Yotei_Drop_Set also returns "" when Uke_Data_Set refuses,
        ' so in that case the method continues past this check.
        If Yotei_Drop_Set("下請SEL||" & uCode & "|" & uName) <> "" Then
            Uke_Data_Make = "ERR"
            Exit Function
        End If

        ' The 下請 tab is selected before AddNew, and the new row's cells are then written through
        ' DataGridView_Sitauke.CurrentRow.
        TabControl_Sel_Mode.SelectTab("下請")


        BindingSource_N_SITAUKE.AddNew()

        ' Copies the schedule code, the 取引 code, the site code, the set day and the day class from
        ' the form, so the new row is tied to the current schedule. Both flags start at "0" and
        ' both end markers start at False.
        DataGridView_Sitauke.CurrentRow.Cells("NU_HISTORY_FLG").Value = "0"
        DataGridView_Sitauke.CurrentRow.Cells("NU_DIVISION_FLG").Value = "0"
        DataGridView_Sitauke.CurrentRow.Cells("YU_NITEI_CODE").Value = TextBox_N_NITEI_CODE.Text
        DataGridView_Sitauke.CurrentRow.Cells("NU_TORIHIKI_CODE").Value = TextBox_N_Torihiki_Code.Text
        DataGridView_Sitauke.CurrentRow.Cells("NU_GENBA_CODE").Value = TextBox_N_Genba_Code.Text
        DataGridView_Sitauke.CurrentRow.Cells("NU_SET_DAY").Value = TextBox_N_Set_Day.Text
        DataGridView_Sitauke.CurrentRow.Cells("NU_DAY_CLASS").Value = ComboBox_Day_Class.Text
        DataGridView_Sitauke.CurrentRow.Cells("YU_UKE_CODE").Value = uCode
        DataGridView_Sitauke.CurrentRow.Cells("YU_UKE_NAME").Value = uName
        DataGridView_Sitauke.CurrentRow.Cells("NU_GENBA_END_FLG").Value = False
        DataGridView_Sitauke.CurrentRow.Cells("NU_SHIME_FLG").Value = False
        BindingSource_N_SITAUKE.EndEdit()


    End Function

#End Region


End Class
