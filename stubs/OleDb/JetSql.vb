' Part of the stand-in for System.Data.OleDb (Jet OLEDB 4.0 provider), replaced by SQLite through
' Mono.Data.Sqlite: the Access SQL that the program sends and SQLite reads otherwise is rewritten here,
' so that the callers' SQL stays as it is.
' - #date# literals (the code writes "#" & Now & "#", i.e. the culture's text, e.g. #2026/12/14 19:51:00#)
'   become the one text form in which dates are stored: 'yyyy-MM-dd HH:mm:ss'. Date parameters are bound
'   in the same form (OleDbCommand), so a date read back and bound again compares equal.
' - True / False become 1 / 0, the values that Boolean parameters are bound as.
' Quoted text, "names", [names] and `names` are copied untouched.
Namespace Global.System.Data.OleDb

    Friend Module JetSql

        Friend Function Translate(ByVal sql As String) As String
            Dim sb As New Global.System.Text.StringBuilder(sql.Length + 16)
            Dim i As Integer = 0
            '-----------------
            Do While i < sql.Length
                Dim c As Char = sql(i)
                Dim j As Integer
                Select Case c
                    Case "'"c, """"c, "`"c, "["c                            ' text or a name: as it is
                        j = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                        If j < 0 Then j = sql.Length - 1
                        sb.Append(sql, i, j - i + 1)
                        i = j + 1
                    Case "#"c                                               ' date literal
                        j = sql.IndexOf("#"c, i + 1)
                        Dim d As Date
                        If j > i AndAlso ParseDate(sql.Substring(i + 1, j - i - 1), d) Then
                            sb.Append("'").Append(DateText(d)).Append("'")
                            i = j + 1
                        Else
                            sb.Append(c)
                            i += 1
                        End If
                    Case Else
                        If Char.IsLetter(c) OrElse c = "_"c Then            ' a word
                            j = i
                            Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                                j += 1
                            Loop
                            Dim word As String = sql.Substring(i, j - i)
                            Dim qualified As Boolean = i > 0 AndAlso sql(i - 1) = "."c
                            If Not qualified AndAlso String.Equals(word, "True", Global.System.StringComparison.OrdinalIgnoreCase) Then
                                sb.Append("1")
                            ElseIf Not qualified AndAlso String.Equals(word, "False", Global.System.StringComparison.OrdinalIgnoreCase) Then
                                sb.Append("0")
                            Else
                                sb.Append(word)
                            End If
                            i = j
                        Else
                            sb.Append(c)
                            i += 1
                        End If
                End Select
            Loop
            Return sb.ToString()
        End Function

        ' The text form of every stored date.
        Friend Function DateText(ByVal d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", Global.System.Globalization.CultureInfo.InvariantCulture)
        End Function

        ' A statement that changes the file (the SQLite transaction must be running first).
        Friend Function IsWrite(ByVal sql As String) As Boolean
            Dim word As String = sql.TrimStart(" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf, "("c)
            Dim n As Integer = 0
            Do While n < word.Length AndAlso Char.IsLetter(word(n))
                n += 1
            Loop
            Select Case word.Substring(0, n).ToUpperInvariant()
                Case "INSERT", "UPDATE", "DELETE", "REPLACE", "CREATE", "DROP", "ALTER"
                    Return True
            End Select
            Return False
        End Function

        ' Jet reads #m/d/yyyy# and year-first forms; the code writes the current culture's text.
        Private Function ParseDate(ByVal text As String, ByRef d As Date) As Boolean
            Return Date.TryParse(text, Global.System.Globalization.CultureInfo.InvariantCulture, Global.System.Globalization.DateTimeStyles.None, d) _
                OrElse Date.TryParse(text, Global.System.Globalization.CultureInfo.CurrentCulture, Global.System.Globalization.DateTimeStyles.None, d)
        End Function

    End Module

End Namespace
