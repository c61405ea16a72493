Option Explicit On
Imports System
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Globalization
Partial Public Class Form_Syohin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds CSV rows whose type, product name and work names are not yet active in J_SYOHIN_MST.
    ''' The first row is treated as a header.
    ''' </summary>
    Private Sub Button_CSV_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CSV_Read.Click
        'CSVから商品を読み込む

        Dim inputString As String = ""
        Dim FileName As String = ""
        Dim kensu As Integer
        '
        Dim msg As String = "CSVファイルから商品情報を追加します" & vbCrLf & vbCrLf
        Dim i As Integer
        Dim gyou As Integer
        msg = msg & "商品名、作業名1、作業名2で存在しないデータを追加します" & vbCrLf
        msg = msg & "よろしいですか？"

        If MsgBox(msg, MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        Dim dlg As OpenFileDialog = New OpenFileDialog
        Dim myReader As Microsoft.VisualBasic.FileIO.TextFieldParser
        dlg.InitialDirectory = CsvPath & "\"
        dlg.Filter = "csv files (*.csv)|*.csv"

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If dlg.FileName <> "" Then
                FileName = dlg.FileName
            End If
        End If

        ' When no file was chosen FileName stays empty, InStr returns 0, and nothing is imported.
        If InStr(FileName, ".csv") < 1 Then
            Exit Sub
        End If

        myReader = New Microsoft.VisualBasic.FileIO.TextFieldParser(FileName)
        myReader.TextFieldType = FileIO.FieldType.Delimited
        'カンマ区切りを指定
        myReader.SetDelimiters(",")
        Dim currentRow As String()    '1行のフィールドを入れるための配列

        Dim kari_serial As String
        ' The prefix is "SO" plus characters 3 and 4 of the current date-time as text, so the
        ' numbering continues within that prefix.
        kari_serial = Last_Num_Get("J_SYOHIN_MST", "SYOHIN_CODE", "SO" & Mid(Now, 3, 2))
        ' Characters 5 to 8 of the highest existing code are taken as the running number. For
        ' example, "SO240012" gives 12, so the next code is built from 13.
        kensu = CInt(Mid(kari_serial, 5, 4))

        Dim kari_sagyou_name As String
        Dim kari_sagyou_name2 As String
        Dim strsql As String
        Dim kensu_kari As Integer
        Dim kari_type_s As String
        Dim kari_syohin_name As String
        Dim kari_view_order As String
        Dim kari_day_class As String
        Dim kari_money_kai As String
        Dim kari_money_uri As String
        Dim kari_buai_flg As String
        Dim kari_syohin_flg As String
        Dim kari_oya As String

        Dim kari_def_s_time As String
        Dim kari_def_e_time As String
        Dim kari_def_kousoku_time As String
        Dim kari_def_yasumi_time As String

        Dim kari_money_kai_zan As String

        Dim kari_money_uri_zan As String
        Dim kari_money_kai_cikoku As String
        Dim kari_money_uri_cikoku As String

        Dim kari_money_kai_cyakucyusi As String
        Dim kari_money_uri_cyakucyusi As String

        Try
        While Not myReader.EndOfData
            ' gyou counts every row read, including the header and malformed lines.
            gyou = gyou + 1
            Try
                currentRow = myReader.ReadFields()
                ' A row with fewer than 21 fields ends the whole import, not just that row. Rows
                ' inserted before it stay, because each insert is committed on its own.
                If currentRow.Length < 21 Then
                    Exit While
                End If
                For idx As Integer = 0 To currentRow.Length - 1
                    ' Single quotes are doubled so each value can sit inside a quoted SQL literal.
                    ' Every later use therefore sees the doubled form.
                    currentRow(idx) = Replace(currentRow(idx), "'", "''")
                Next
                kari_type_s = currentRow(0)
                kari_oya = currentRow(1)
                kari_day_class = currentRow(2)
                kari_view_order = currentRow(3)
                kari_syohin_name = currentRow(4)
                kari_sagyou_name = currentRow(5)
                kari_sagyou_name2 = currentRow(6)

                kari_money_kai = currentRow(7)
                ' An empty amount is stored as "0". Time and flag fields get no such default.
                If kari_money_kai = "" Then
                    kari_money_kai = "0"
                End If
                kari_money_uri = currentRow(8)
                If kari_money_uri = "" Then
                    kari_money_uri = "0"
                End If
                kari_money_kai_zan = currentRow(9)
                If kari_money_kai_zan = "" Then
                    kari_money_kai_zan = "0"
                End If
                kari_money_uri_zan = currentRow(10)
                If kari_money_uri_zan = "" Then
                    kari_money_uri_zan = "0"
                End If
                kari_money_kai_cikoku = currentRow(11)
                If kari_money_kai_cikoku = "" Then
                    kari_money_kai_cikoku = "0"
                End If
                kari_money_uri_cikoku = currentRow(12)
                If kari_money_uri_cikoku = "" Then
                    kari_money_uri_cikoku = "0"
                End If

                kari_def_s_time = currentRow(13)
                kari_def_e_time = currentRow(14)
                kari_def_kousoku_time = currentRow(15)
                kari_def_yasumi_time = currentRow(16)
                kari_syohin_flg = currentRow(17)
                kari_buai_flg = currentRow(18)

                kari_money_kai_cyakucyusi = currentRow(19)
                If kari_money_kai_cyakucyusi = "" Then
                    kari_money_kai_cyakucyusi = "0"
                End If
                kari_money_uri_cyakucyusi = currentRow(20)
                If kari_money_uri_cyakucyusi = "" Then
                    kari_money_uri_cyakucyusi = "0"
                End If

                ' Only active rows count as existing (History_Flg and Division_Flg both '0'). The
                ' key is type, product name and both work names.
                strsql = "SELECT COUNT(*) From J_SYOHIN_MST WHERE History_Flg='0' And Division_Flg='0'"
                strsql = strsql & " And Type_S='" & kari_type_s & "'"
                strsql = strsql & " And SYOHIN_NAME='" & kari_syohin_name & "'"
                ' An empty work name may be stored as an empty string or as Null, so both match.
                If kari_sagyou_name = "" Then
                    strsql = strsql & " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                Else
                    strsql = strsql & " And SAGYO_NAME='" & kari_sagyou_name & "'"
                End If
                If kari_sagyou_name2 = "" Then
                    strsql = strsql & " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                Else
                    strsql = strsql & " And SAGYO_NAME2='" & kari_sagyou_name2 & "'"
                End If
                tblReader = Access_Execute(strsql)
                tblReader.Read()
                kensu_kari = CInt(tblReader(0))
                tblReader.Close()
                ' The header is still checked against the table but never inserted, because gyou
                ' is 1 only for the first row read. The count is taken per row, so a row is also
                ' skipped if an earlier row in the same file already added the same entry.
                If kensu_kari = 0 And gyou > 1 Then
                    '無ければ追加
                    kensu = kensu + 1
                    kari_serial = Serial_Make("SO", kensu)
                    '
                    strsql = "INSERT INTO J_SYOHIN_MST ("
                    strsql = strsql & "SYOHIN_CODE,"
                    strsql = strsql & "HISTORY_FLG,"
                    strsql = strsql & "DIVISION_FLG,"
                    strsql = strsql & "ENTRY_DAY,"
                    strsql = strsql & "TYPE_S,"
                    strsql = strsql & "OYA,"
                    strsql = strsql & "DAY_CLASS,"
                    strsql = strsql & "VIEW_ORDER,"
                    strsql = strsql & "SYOHIN_NAME,"
                    strsql = strsql & "SAGYO_NAME,"
                    strsql = strsql & "SAGYO_NAME2,"
                    strsql = strsql & "SYOHIN_Flg,"
                    strsql = strsql & "BUAI_Flg,"
                    strsql = strsql & "MONEY_KAI,"
                    strsql = strsql & "MONEY_URI,"
                    strsql = strsql & "MONEY_KAI_Zan,"
                    strsql = strsql & "MONEY_URI_Zan,"
                    strsql = strsql & "MONEY_KAI_Cikoku,"
                    strsql = strsql & "MONEY_URI_Cikoku,"
                    strsql = strsql & "DEF_S_TIME,"
                    strsql = strsql & "DEF_E_TIME,"
                    strsql = strsql & "DEF_KOUSOKU_TIME,"
                    strsql = strsql & "DEF_Yasumi_TIME,"
                    strsql = strsql & "MONEY_KAI_CyakuCyusi,"
                    strsql = strsql & "MONEY_URI_CyakuCyusi"
                    strsql = strsql & ") VALUES ("
                    strsql = strsql & "'" & kari_serial & "',"
                    strsql = strsql & "'0',"
                    strsql = strsql & "'0',"
                    ' ENTRY_DAY is written as an Access #...# date literal built from the current
                    ' date-time text.
                    strsql = strsql & "#" & Now() & "#,"
                    strsql = strsql & "'" & kari_type_s & "',"
                    strsql = strsql & "'" & kari_oya & "',"
                    strsql = strsql & "'" & kari_day_class & "',"
                    strsql = strsql & "'" & kari_view_order & "',"
                    strsql = strsql & "'" & kari_syohin_name & "',"
                    strsql = strsql & "'" & kari_sagyou_name & "',"
                    strsql = strsql & "'" & kari_sagyou_name2 & "',"
                    ' Flag_Literal throws ArgumentException on an unrecognised value, which the
                    ' Catch below does not handle. The import then stops, and earlier rows stay
                    ' committed.
                    strsql = strsql & Flag_Literal(kari_syohin_flg) & ","
                    strsql = strsql & Flag_Literal(kari_buai_flg) & ","
                    strsql = strsql & "'" & kari_money_kai & "',"
                    strsql = strsql & "'" & kari_money_uri & "',"
                    strsql = strsql & "'" & kari_money_kai_zan & "',"
                    strsql = strsql & "'" & kari_money_uri_zan & "',"
                    strsql = strsql & "'" & kari_money_kai_cikoku & "',"
                    strsql = strsql & "'" & kari_money_uri_cikoku & "',"
                    strsql = strsql & "'" & kari_def_s_time & "',"
                    strsql = strsql & "'" & kari_def_e_time & "',"
                    strsql = strsql & "'" & kari_def_kousoku_time & "',"
                    strsql = strsql & "'" & kari_def_yasumi_time & "',"
                    strsql = strsql & "'" & kari_money_kai_cyakucyusi & "',"
                    strsql = strsql & "'" & kari_money_uri_cyakucyusi & "'"

                    strsql = strsql & ")"

                    Access_Execute(strsql)
                    ' Committing per row means a later failure does not undo rows already added.
                    Access_Commit()
                    i = i + 1
                End If
            Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                ' A malformed line is skipped, but it still counts in gyou, and the loop goes on.
                MsgBox("Line " & ex.Message & _
                "is not valid and will be skipped.")
            End Try
        End While
        Finally
            myReader.Close()
        End Try
        ' The grid is refilled so the new rows show.
        Me.TableAdapter_J_SYOHIN_MST.Fill(Me.PriviVexDataSet1.J_SYOHIN_MST) 'データの読み込み
        ' i counts only rows actually inserted.
        If i = 0 Then
            MsgBox("追加単価は有りません")
        Else
            MsgBox(i & "件追加しました")
        End If
    End Sub

    ''' <summary>
    ''' Turns CSV flag text into an Access True/False literal. It tries Boolean text first, then a
    ''' number (non-zero is True), then YES/ON/NO/OFF. Anything else throws, including an empty or
    ''' Nothing value.
    ''' </summary>
    Private Shared Function Flag_Literal(ByVal value As String) As String
        Dim s As String = If(value Is Nothing, "", value.Trim())
        Dim b As Boolean
        Dim d As Double
        If Boolean.TryParse(s, b) Then
            Return If(b, "True", "False")
        End If
        ' The invariant culture makes "0.5" read the same on every locale. Thousands separators
        ' are not allowed, so "1,000" fails here and falls through to the word check.
        If Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then
            Return If(d <> 0, "True", "False")
        End If
        Select Case s.ToUpperInvariant()
            Case "YES", "ON"
                Return "True"
            Case "NO", "OFF"
                Return "False"
        End Select
        Throw New ArgumentException("Invalid flag value: " & s)
    End Function
End Class
