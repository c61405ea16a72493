' Checks text input for numeric, decimal, length, date and time rules, each function returning an
' empty string on success or a message made of the caller's label vMsg, an error phrase and a
' CRLF. Results can be concatenated across checks into one message block, and DataChk_Dbl reuses
' DataChk_Num before measuring digits.
Option Strict On
Option Explicit On

Module Module_DataChk
    Public Function DataChk_Num(ByVal str As String, ByVal vMsg As String) As String
        Dim rMsg As String = ""

        ' Empty input passes every check in this module and yields no message.
        If str = "" Then
        ElseIf Not IsNumeric(str) Then
            rMsg = rMsg & vMsg & "は数値では有りません" & vbCrLf
        End If

        Return rMsg
    End Function

    Public Function DataChk_Dbl(ByVal str As String, ByVal vMsg As String, ByVal bLen As Integer, ByVal sLen As Integer) As String
        Dim rMsg As String = ""
        Dim sAryStr() As String

        If str = "" Then
        Else
            rMsg = rMsg & DataChk_Num(str, vMsg)

            ' Digit counts are measured only after the numeric test passes, so a non-numeric value
            ' gets exactly one message.
            If rMsg <> "" Then
            Else
                If InStr(str, ".") > 0 Then
                    ' Index 0 is the integer part and index 1 the fraction, so "123.45" with bLen
                    ' 2 and sLen 1 yields both messages.
                    sAryStr = Split(str, ".")

                    If Len(sAryStr(0)) > bLen Then
                        rMsg = rMsg & vMsg & "の整数部は" & bLen & "桁まで入力可能です" & vbCrLf
                    End If

                    If Len(sAryStr(1)) > sLen Then
                        rMsg = rMsg & vMsg & "の小数部は" & sLen & "桁まで入力可能です" & vbCrLf
                    End If
                Else
                    ' Without a dot the whole text, including any sign such as "-12", counts as
                    ' the integer part.
                    If Len(str) > bLen Then
                        rMsg = rMsg & vMsg & "の整数部は" & bLen & "桁まで入力可能です" & vbCrLf
                    End If
                End If
            End If
        End If

        Return rMsg
    End Function

    Public Function DataChk_StrLen(ByVal str As String, ByVal vMsg As String, ByVal bLen As Integer) As String
        Dim rMsg As String = ""

        If str = "" Then
        Else
            ' Len counts characters, so a two-byte character counts as one toward bLen.
            If Len(str) > bLen Then
                rMsg = rMsg & vMsg & "は" & bLen & "文字まで入力可能です" & vbCrLf
            End If
        End If

        Return rMsg
    End Function

    Public Function DataChk_Date(ByVal str As String, ByVal vMsg As String) As String
        Dim rMsg As String = ""

        If str = "" Then
        ElseIf Not IsDate(str) Then
            rMsg = rMsg & vMsg & "は日付では有りません" & vbCrLf
        End If

        Return rMsg
    End Function

    Public Function DataChk_Time(ByVal str As String, ByVal vMsg As String) As String
        Dim rMsg As String = ""
        Dim sTime As String = ""

        If str = "" Then
        Else
            ' Prepends the current short date text so IsDate judges str
            ' as a time of day on today's date.
            sTime = Now.ToShortDateString() & " " & str

            If Not IsDate(sTime) Then
                rMsg = rMsg & vMsg & "は時間では有りません" & vbCrLf
            End If
        End If

        Return rMsg
    End Function

End Module
