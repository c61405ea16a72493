''' <summary>
''' A calculator window that builds a number in MaskedTextBox1 from digit entry, then applies the
''' four arithmetic operators, a percent operator and a tax add/subtract to it. Digits and the
''' decimal point reach Num_Set, and backspace reaches Back_Space, from both button clicks and
''' KeyDown. Operator buttons and keys call Keisan first, which applies the previously pending
''' operator, and only then store the new one. The three fields oNum (stored operand), kMode
''' (pending operator) and fStart (fresh-entry flag) carry the state between presses. Closing only
''' hides the form; showing and hiding reload or save its window position and sync the Form_Main
''' toolbar button.
''' </summary>
Public Class Form_Num_Inp
    ''' <summary>
    ''' KeyDown resets this to False before each key, and KeyPress copies it into e.Handled, so a
    ''' keystroke would be suppressed only while it is True.
    ''' </summary>
    Private nonNumberEntered As Boolean = False
    ''' <summary>
    ''' oNum is the left operand or running total kept between operator presses; vNum is the shown
    ''' value parsed by Keisan.
    ''' </summary>
    Dim vNum As Double, oNum As Double '値
    Dim tNum As Double '値
    Dim vStr As String '値
    ''' <summary>
    ''' Holds "", "+", "-", "*", "/" or "%"; an empty string means no operator is pending.
    ''' </summary>
    Dim kMode As String '計算モード
    ''' <summary>
    ''' Set to "ST" by Keisan so that the next digit starts a new number instead of appending to the
    ''' result.
    ''' </summary>
    Dim fStart As String

    '* 画面ロード処理
    Private Sub Form_Num_Inp_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        ' Each time the form is shown, the display, stored operand, pending operator and
        ' fresh-entry flag are all reset.
        If Me.Visible = True Then
            Call WIN_LOAD(Me) 'サイズ位置読込
            Form_Main.ToolStripButton_Num_Inp.Checked = True
            MaskedTextBox1.Text = 0
            oNum = 0
            kMode = ""
            fStart = ""
        Else
            Call WIN_SAVE(Me) 'サイズ位置保存
            Form_Main.ToolStripButton_Num_Inp.Checked = False
        End If
    End Sub

    '* 画面終了処理
    Private Sub Form_Num_Inp_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The close is cancelled and the form is hidden, so the instance is kept and
        ' VisibleChanged still saves the window position.
        e.Cancel = True
        Me.Visible = False
    End Sub

    '* 画面ロード処理
    Private Sub Form_Num_Inp_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Call WIN_LOAD(Me) 'サイズ位置読込
        Call Jisya_Data_Set()
        MaskedTextBox1.Text = "0"
    End Sub

    '* 数値設定処理 (0-9 .)
    Private Sub Num_Set(ByVal fData As String)
        ' After an operator, the first digit replaces the shown value: with "12" shown and fStart
        ' "ST", pressing 3 resets the display to "0" and then shows "3".
        If fStart = "ST" Then 'スタート時
            MaskedTextBox1.Text = "0"
            fStart = ""
        End If
        vStr = MaskedTextBox1.Text
        If fData = "." Then
            ' Only one decimal point is allowed; on "0" a point is appended, giving "0.".
            If InStr(vStr, ".") > 0 Then
                Exit Sub
            End If
            vStr = vStr & fData
        Else
            ' A lone "0" is replaced rather than extended, so pressing 0 and then 5 gives "5", not
            ' "05".
            If vStr = "0" Then
                vStr = fData
            Else
                vStr = vStr & fData
            End If
        End If
        MaskedTextBox1.Text = vStr
    End Sub

    '* バックスペース処理
    Private Sub Back_Space()
        vStr = MaskedTextBox1.Text

        ' Deleting the only character of "7" leaves "", which becomes "0", so the display is never
        ' left empty.
        If Len(vStr) > 0 Then
            vStr = Mid(vStr, 1, Len(vStr) - 1) 'バックスペース
            If vStr = "" Then
                vStr = "0"
            End If
        End If

        MaskedTextBox1.Text = vStr
    End Sub

    '* 計算処理 (+-*/%)
    Private Sub Keisan()
        vNum = CDbl(MaskedTextBox1.Text)
        ' With no pending operator, nothing is calculated and the shown number only becomes the
        ' stored operand.
        If (kMode <> "") Then
            ' Trace of 12 + 3 =: pressing + with kMode "" only stores oNum = 12, then = computes
            ' 12 + 3 = 15.
            If kMode = "+" Then
                tNum = oNum + vNum
            ElseIf kMode = "-" Then
                tNum = oNum - vNum
            ElseIf kMode = "*" Then
                tNum = oNum * vNum
            ElseIf kMode = "/" Then
                tNum = oNum / vNum
            ElseIf kMode = "%" Then
                ' The stored operand is multiplied by the shown value taken as a percentage: 200 %
                ' 8 = gives 200 * 0.08 = 16.
                tNum = oNum * (vNum / 100) '税計算
            End If
            MaskedTextBox1.Text = tNum
        End If
        ' The operand is re-read from the display, so it equals whatever is shown, either the new
        ' result or the value just typed.
        oNum = CDbl(MaskedTextBox1.Text) '数値
        fStart = "ST"
    End Sub

    '* 数値 1 ～ 9
    Private Sub Button_1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_1.Click
        Call Num_Set("1")
    End Sub

    Private Sub Button_2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_2.Click
        Call Num_Set("2")
    End Sub

    Private Sub Button_3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_3.Click
        Call Num_Set("3")
    End Sub

    Private Sub Button_4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_4.Click
        Call Num_Set("4")
    End Sub

    Private Sub Button_5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_5.Click
        Call Num_Set("5")
    End Sub

    Private Sub Button_6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_6.Click
        Call Num_Set("6")
    End Sub

    Private Sub Button_7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_7.Click
        Call Num_Set("7")
    End Sub

    Private Sub Button_8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_8.Click
        Call Num_Set("8")
    End Sub

    Private Sub Button_9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_9.Click
        Call Num_Set("9")
    End Sub

    Private Sub Button_0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_0.Click
        Call Num_Set("0")
    End Sub

    '* 数値 .(ドット)
    Private Sub Button_Dot_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Dot.Click
        Call Num_Set(".")
    End Sub

    '* 数値 +
    Private Sub Button_Plus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Plus.Click
        Call Keisan()
        ' The mode is set after Keisan, so Keisan applies the previous operator: 2 + 3 + shows 5
        ' and leaves + pending.
        kMode = "+"
    End Sub

    '* 数値 -
    Private Sub Button_Hiku_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Hiku.Click
        Call Keisan()
        kMode = "-"
    End Sub

    '* 数値 *
    Private Sub Button_Kakeru_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Kakeru.Click
        Call Keisan()
        kMode = "*"
    End Sub

    '* 数値 /
    Private Sub Button_Waru_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Waru.Click
        Call Keisan()
        kMode = "/"
    End Sub

    '* 数値 %
    Private Sub Button_Pa_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Pa.Click
        Call Keisan()
        kMode = "%"
    End Sub

    '* 数値 =
    Private Sub Button_Ret_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Ret.Click
        Call Keisan()
        ' Clearing the mode means the next operator press only stores the shown value without
        ' calculating.
        kMode = ""
    End Sub

    '* 消費税＋
    Private Sub Button_Zei_P_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Zei_P.Click
        Dim vSuuchi1 As Double
        vSuuchi1 = MaskedTextBox1.Text
        ' Adds sData_Syohi_Zei percent of the shown value: 1000 with a rate of 10 gives 1100.
        MaskedTextBox1.Text = vSuuchi1 + (vSuuchi1 * (sData_Syohi_Zei / 100))
    End Sub

    '* 消費税－
    Private Sub Button_Zei_M_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Zei_M.Click
        Dim vSuuchi1 As Double
        vSuuchi1 = MaskedTextBox1.Text
        ' Subtracts the rate taken from the shown value itself: 1100 with a rate of 10 gives 1100
        ' - 110 = 990.
        MaskedTextBox1.Text = vSuuchi1 - (vSuuchi1 * (sData_Syohi_Zei / 100))
    End Sub

    '* ターン リセット
    Private Sub Button_C_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_C.Click
        ' Full reset: the display, the stored operand, the pending operator and the fresh-entry
        ' flag all return to their start state.
        MaskedTextBox1.Text = 0
        oNum = 0
        kMode = ""
        fStart = ""
    End Sub

    '* ターン クリア
    Private Sub Button_CE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_CE.Click
        ' Shows the stored operand again and drops the pending operator, while oNum itself is
        ' kept.
        MaskedTextBox1.Text = oNum
        kMode = ""
        fStart = ""
    End Sub

    '* 文字制限
    Private Sub Form_Num_Inp_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress, MaskedTextBox1.KeyPress, Button_CE.KeyPress, Button_C.KeyPress, TextBox1.KeyPress, Button_Zei_P.KeyPress, Button_Zei_M.KeyPress, Button_Waru.KeyPress, Button_Ret.KeyPress, Button_Plus.KeyPress, Button_PM.KeyPress, Button_Pa.KeyPress, Button_Kakeru.KeyPress, Button_Hiku.KeyPress, Button_Dot.KeyPress, Button_9.KeyPress, Button_8.KeyPress, Button_7.KeyPress, Button_6.KeyPress, Button_5.KeyPress, Button_4.KeyPress, Button_3.KeyPress, Button_2.KeyPress, Button_1.KeyPress, Button_0.KeyPress
        e.Handled = nonNumberEntered
    End Sub

    '* 押されたキーバインド
    Private Sub Form_Num_Inp_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown, MaskedTextBox1.KeyDown, Button_CE.KeyDown, Button_C.KeyDown, TextBox1.KeyDown, Button_Zei_P.KeyDown, Button_Zei_M.KeyDown, Button_Waru.KeyDown, Button_Ret.KeyDown, Button_Plus.KeyDown, Button_PM.KeyDown, Button_Pa.KeyDown, Button_Kakeru.KeyDown, Button_Hiku.KeyDown, Button_Dot.KeyDown, Button_9.KeyDown, Button_8.KeyDown, Button_7.KeyDown, Button_6.KeyDown, Button_5.KeyDown, Button_4.KeyDown, Button_3.KeyDown, Button_2.KeyDown, Button_1.KeyDown, Button_0.KeyDown
        ' Digits are read from both the main row and the numeric keypad, but operators and the
        ' point only from keypad keys; Enter acts like =, and unlisted keys do nothing here.
        nonNumberEntered = False
        If e.KeyCode = Keys.Enter Then '=
            Call Keisan()
            kMode = ""
        ElseIf e.KeyCode = Keys.D0 Or e.KeyCode = Keys.NumPad0 Then '0
            Num_Set("0")
        ElseIf e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then '1
            Num_Set("1")
        ElseIf e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then '2
            Num_Set("2")
        ElseIf e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then '3
            Num_Set("3")
        ElseIf e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then '4
            Num_Set("4")
        ElseIf e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then '5
            Num_Set("5")
        ElseIf e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then '6
            Num_Set("6")
        ElseIf e.KeyCode = Keys.D7 Or e.KeyCode = Keys.NumPad7 Then '7
            Num_Set("7")
        ElseIf e.KeyCode = Keys.D8 Or e.KeyCode = Keys.NumPad8 Then '8
            Num_Set("8")
        ElseIf e.KeyCode = Keys.D9 Or e.KeyCode = Keys.NumPad9 Then '9
            Num_Set("9")
        ElseIf e.KeyCode = Keys.Decimal Then '.
            Num_Set(".")

        ElseIf e.KeyCode = Keys.Divide Then '/
            Call Keisan()
            kMode = "/"
        ElseIf e.KeyCode = Keys.Subtract Then '-
            Call Keisan()
            kMode = "-"
        ElseIf e.KeyCode = Keys.Multiply Then '*
            Call Keisan()
            kMode = "*"
        ElseIf e.KeyCode = Keys.Add Then '+
            Call Keisan()
            kMode = "+"
        ElseIf e.KeyCode = Keys.Back Then
            Call Back_Space()
        End If
    End Sub

    '* コピー
    Private Sub Button_Copy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Copy.Click
        ' The whole text is selected first so that Copy puts the complete value on the clipboard.
        MaskedTextBox1.SelectAll()
        MaskedTextBox1.Copy()
    End Sub

    Private Sub Button_C_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Button_CE.MouseUp, Button_C.MouseUp, Button_Zei_P.MouseUp, Button_Zei_M.MouseUp, Button_Waru.MouseUp, Button_Ret.MouseUp, Button_Plus.MouseUp, Button_PM.MouseUp, Button_Pa.MouseUp, Button_Kakeru.MouseUp, Button_Hiku.MouseUp, Button_Dot.MouseUp, Button_9.MouseUp, Button_8.MouseUp, Button_7.MouseUp, Button_6.MouseUp, Button_5.MouseUp, Button_4.MouseUp, Button_3.MouseUp, Button_2.MouseUp, Button_1.MouseUp, Button_0.MouseUp
        ' After any calculator button is clicked with the mouse, focus moves to TextBox1 instead
        ' of staying on that button.
        TextBox1.Select()
    End Sub

End Class
