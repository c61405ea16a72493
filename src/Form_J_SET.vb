''' <summary>
''' Edits one company row and one system-settings row through two binding sources over a shared
''' dataset. Load fills both tables, adds a row to any empty one, and builds the closing-day combo
''' choices. Save writes both tables back only when the password and its confirmation match, then
''' closes; cancel discards pending edits and closes.
''' </summary>
Public Class Form_J_SET
    Private Sub Form_J_SET_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub
    Private Sub Form_J_SET_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' 見え方保存
        Call WIN_SAVE(Me)
    End Sub

    Private Sub Form_J_SET_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' データベース読込
        Me.TableAdapter_SYSTEM.Fill(Me.PriviVexDataSet1.ZALREVAN_SYSTEM)
        Me.TableAdapter_J_KAISYA.Fill(Me.PriviVexDataSet1.J_KAISYA)


        ' 見え方の復元
        Call WIN_LOAD(Me)
        If BindingSource_Jisya.Count = 0 Then
            MsgBox("会社情報追加")
            ' With no rows, AddNew gives the bound controls a current row; it reaches the database
            ' only through the save button's Update.
            Me.BindingSource_Jisya.AddNew()
        End If
        Me.BindingSource_Jisya.MoveFirst()
        If Me.BindingSource_System.Count = 0 Then
            MsgBox("システム情報追加")
            Me.BindingSource_System.AddNew()
            ' 初期値としてデータをON
            Me.CheckBox_USE_Car.Checked = True
            Me.CheckBox_USE_Man.Checked = True
            Me.CheckBox_DEF_Car.Checked = True
            Me.CheckBox_DEF_Man.Checked = True
        End If

        Me.BindingSource_System.MoveFirst()


        ' 全部のコンボボックスの情報を明細データから取り出す
        Me.ComboBox_SEL_Sime1.Items.Clear()
        Me.ComboBox_SEL_Sime2.Items.Clear()
        Me.ComboBox_SEL_Sime3.Items.Clear()

        Me.ComboBox_SEL_Sime1.Items.Add("")
        Me.ComboBox_SEL_Sime2.Items.Add("")
        Me.ComboBox_SEL_Sime3.Items.Add("")
        Dim TempWk As String = BW_PuruB_ListGET("閉日2")
        Dim TempArray() As String
        ' Text ending in a line break leaves an empty last element, e.g. "A" & vbCrLf & "B" &
        ' vbCrLf splits to A, B, "", so the check below skips blanks.
        TempArray = Split(TempWk, vbCrLf, , CompareMethod.Binary)
        For i = 0 To TempArray.Length - 1
            If Not TempArray(i) = "" Then
                Me.ComboBox_SEL_Sime1.Items.Add(TempArray(i))
                Me.ComboBox_SEL_Sime2.Items.Add(TempArray(i))
                Me.ComboBox_SEL_Sime3.Items.Add(TempArray(i))
            End If
        Next

        TempWk = BW_PuruB_ListGET("閉日3")
        TempArray = Split(TempWk, vbCrLf, , CompareMethod.Binary)
        For i = 0 To TempArray.Length - 1
            ' 最後の空行は表示しない
            If Not TempArray(i) = "" Then
                Me.ComboBox_SEL_Sime1.Items.Add(TempArray(i))
                Me.ComboBox_SEL_Sime2.Items.Add(TempArray(i))
                Me.ComboBox_SEL_Sime3.Items.Add(TempArray(i))
            End If
        Next

        ' Seeding the confirmation box with the stored password lets a save pass the match check
        ' when neither field was changed.
        Me.TextBox_Login_Sub.Text = Me.TextBox_Login_Pass.Text

        Me.F_SET_TabControl.TabPages.Remove(Me.F_SET_TabControl.TabPages().Item("画面"))

        If OnceClick_Flg = "ON" Then
            Me.GroupBox_Deb.Visible = False
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The check runs before EndEdit, so on a mismatch nothing is committed or written and the
        ' edits stay pending.
        If Me.TextBox_Login_Sub.Text <> Me.TextBox_Login_Pass.Text Then
            Dim MSG1 As String
            MSG1 = "ログインパスワードと確認パスワードが違います！" & vbCrLf
            MSG1 = MSG1 & "変更時も確認の為、設定をお願いします。"
            MsgBox(MSG1)
            Exit Sub
        End If
        ' EndEdit must come before Update so the control values are committed to the dataset row
        ' that gets written.
        Me.BindingSource_Jisya.EndEdit()
        Me.TableAdapter_J_KAISYA.Update(Me.PriviVexDataSet1.J_KAISYA)

        Me.BindingSource_System.EndEdit()
        Me.TableAdapter_SYSTEM.Update(Me.PriviVexDataSet1.ZALREVAN_SYSTEM)

        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' CancelEdit only drops uncommitted edits on the current rows; the database is not
        ' touched.
        Me.BindingSource_Jisya.CancelEdit()
        Me.BindingSource_System.CancelEdit()
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("未作成")
    End Sub


End Class
