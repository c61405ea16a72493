''' <summary>
''' Data access and shared settings. BAN_SYSTEM_INIT sets up folders and the |DataDirectory| path.
''' Access_Open opens two connections to one Jet database, each with a standing transaction. All SQL
''' then runs through Access_Execute (main connection) or Access_Execute_Sub (second connection) and
''' lasts only after the matching commit. Jisya_Data_Set loads settings rows into public fields that
''' BAN_PASS_CHK reads next. The other routines build CRLF-separated pick lists, resolve price
''' values through fallback lookups, copy price rows, fill per-day rows and store form bounds. SQL
''' text and readers live in shared fields, so a reader must be closed before its connection runs
''' another query.
''' </summary>
Module Module_PRIVIVEX

    '【固定項目】---------------------------------------
    Public DB_Ver As String                                             'DBバージョン
    '   [ZALREVAN_SYSTEM]
    Public BAN_ID As String                                             '番割クラウドID
    ''' <summary>
    ''' Loaded from the system settings table by Jisya_Data_Set and compared by BAN_PASS_CHK, as
    ''' text, against a value derived from BAN_ID.
    ''' </summary>
    Public BAN_Pass As String                                           '番割クラウドPass
    ''' <summary>
    ''' BAN_PASS_CHK only ever assigns "OK" here and never clears it, so once a match is found the
    ''' flag stays "OK" for the rest of the run.
    ''' </summary>
    Public BAN_Share_FLG As String                                      'バンワリ使用権
    ''' <summary>
    ''' Set to "OK" by BAN_PASS_CHK while the current time is still earlier than BAN_INS_DAY plus
    ''' 100 days; otherwise it keeps whatever value it had.
    ''' </summary>
    Public BAN_Use_FLG As String                                        'バンワリトライアル使用可否
    ''' <summary>
    ''' Kept as text; BAN_PASS_CHK fills it with the first ten characters of the current date-time
    ''' on first run, stores it, and later reads it back with CDate.
    ''' </summary>
    Public BAN_INS_DAY As String                                        'アプリインストール日時
    Public LOGIN_Pass As String                                         'ログインパスワード
    Public LOGIN_Chk_Flg As String                                      'ログインチェックするか？
    ''' <summary>
    ''' Jisya_Data_Set resets this to False before reading the DB_BAK_FLG column, so a null column
    ''' or a missing settings row leaves it False.
    ''' </summary>
    Public DB_BAK_FLG As Boolean                                        'Program起動時、DBバックアップする
    '------------------------------------------------------
    Public PG_Ver As String = "PG1001"                                  'PGバージョン

    ''' <summary>
    ''' File name joined to MstPath for the connection string; BAN_SYSTEM_INIT also copies the file
    ''' of this name from the current directory into a new backup folder.
    ''' </summary>
    Private DB_NAME As String = "PRIVIVEX.mdb"
    ''' <summary>
    ''' Main connection, paired with myTransaction; Access_Execute, Access_Commit and Access_Close
    ''' work on it.
    ''' </summary>
    Private myConnection As OleDb.OleDbConnection
    ''' <summary>
    ''' Second connection to the same file, so a reader can stay open on one connection while
    ''' commands run on the other; Access_Execute_Sub and Access_Commit_Sub use it.
    ''' </summary>
    Private subConnection As OleDb.OleDbConnection
    Private myCommand As OleDb.OleDbCommand
    Private subCommand As OleDb.OleDbCommand
    ''' <summary>
    ''' Left open between calls: Access_Open begins it, and each commit or failed execute begins a
    ''' new one, so after a successful open every command on myConnection runs inside a transaction.
    ''' </summary>
    Private myTransaction As OleDb.OleDbTransaction
    ''' <summary>
    ''' Same pattern as myTransaction for the second connection; reads through Access_Execute_Sub
    ''' run inside it as well.
    ''' </summary>
    Private subTransaction As OleDb.OleDbTransaction
    ''' <summary>
    ''' Public so callers can keep the reader Access_Execute hands back; Access_Execute also returns
    ''' this object unchanged for non-SELECT text or after an error.
    ''' </summary>
    Public tblReader As OleDb.OleDbDataReader
    ''' <summary>
    ''' Shared reader for the second connection: most helpers below assign it, read it and close it
    ''' before returning, so a caller looping over subReader must not call such a helper inside the
    ''' loop.
    ''' </summary>
    Public subReader As OleDb.OleDbDataReader
    ''' <summary>
    ''' Scratch buffer for SQL text shared by every helper; each one rebuilds it from the start, so
    ''' its content means nothing between calls.
    ''' </summary>
    Private tblStr As String
    Private myConnectionString As String

    Public nit_vFlg As Boolean
    Public nSub_vFlg As Boolean

    ''' <summary>
    ''' Set to the |DataDirectory| token by BAN_SYSTEM_INIT, which the data provider expands to the
    ''' application's data folder; while it is empty, Access_Open, the execute, commit and close
    ''' calls return without touching the database.
    ''' </summary>
    Public MstPath As String
    ''' <summary>
    ''' Current directory, replaced by the deployment data folder when the application runs as a
    ''' network deployment.
    ''' </summary>
    Public CurPath As String
    ''' <summary>
    ''' Ends with a backslash once BAN_SYSTEM_INIT has run, so names are appended directly to it.
    ''' </summary>
    Public FilePath As String
    Public BackUpPath As String
    Public CsvPath As String
    ''' <summary>
    ''' In-memory log text; each Access_Log entry is a bracketed time line, the message, and a blank
    ''' line, and entries only accumulate.
    ''' </summary>
    Public AccessLog As String

    ''' <summary>
    ''' Filled by Jisya_Data_Set from the newest current J_KAISYA row and printed in part by
    ''' Jisya_Data_Str; each stays empty when its column is null or no row exists.
    ''' </summary>
    Public jData_kaisya As String
    Public jData_Adl1 As String
    Public jData_Adl2 As String
    Public jData_Tel As String
    Public jData_Fax As String
    Public jData_FURIKOMI1 As String
    Public jData_FURIKOMI2 As String
    Public jData_FURIKOMI3 As String
    Public jData_FURIKOMI4 As String
    Public jData_FURIKOMI5 As String
    Public jData_FURIKOMI6 As String

    ''' <summary>
    ''' Boolean switches filled by Jisya_Data_Set from the settings row; every one is reset to False
    ''' first, so a null column or missing row reads as False.
    ''' </summary>
    Public sData_UseF_CAR As Boolean
    Public sData_UseF_SYAIN As Boolean
    Public sData_UseF_BIHIN As Boolean
    Public sData_UseF_OTHER As Boolean
    Public sData_UseF_BUAI As Boolean
    Public sData_UseF_SKILL As Boolean
    Public sData_DefF_CAR As Boolean
    Public sData_DefF_SYAIN As Boolean
    Public sData_DefF_BIHIN As Boolean
    Public sData_DefF_OTHER As Boolean
    Public sData_DefF_BUAI As Boolean
    Public sData_DefF_SKILL As Boolean
    Public sData_UseF_UKE As Boolean
    Public sData_DefF_UKE As Boolean
    Public sData_DevF As Boolean
    ''' <summary>
    ''' Reset to an empty string by Jisya_Data_Set before the settings row is read.
    ''' </summary>
    Public sData_First_Url As String
    ''' <summary>
    ''' Unlike the switches above, Jisya_Data_Set does not clear this or MAP_Url and Train_Url
    ''' before loading, so a null column keeps whatever value was there before.
    ''' </summary>
    Public sData_Syohi_Zei As String
    Public MAP_Url As String
    Public Train_Url As String

    Public sPri_DayS As String
    Public sPri_DayE As String
    Public sPri_Tori As String
    Public sPri_Gen As String

    Public S_Mei_Code As String
    Public S_Mei_Day_S As String
    Public S_Mei_Day_E As String

    ''' <summary>
    ''' Set to "ON" by BAN_SYSTEM_INIT when the application is network deployed; otherwise left as
    ''' it was.
    ''' </summary>
    Public OnceClick_Flg As String
    '--------------------------------------------
    Public Sub BAN_SYSTEM_INIT()
        '--------------------------------------------
        MstPath = "|DataDirectory|"
        ' Starts as the process's current directory; the block below replaces it only for a
        ' network deployment.
        CurPath = My.Computer.FileSystem.CurrentDirectory
        Dim appDeploy As System.Deployment.Application.ApplicationDeployment
        ' CurrentDeployment may be read only when IsNetworkDeployed is true, so the check guards
        ' the access; a plain local launch skips the block entirely.
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
            appDeploy = System.Deployment.Application.ApplicationDeployment.CurrentDeployment
            CurPath = appDeploy.DataDirectory
            ' Marks the network-deployed case for the rest of the program.
            OnceClick_Flg = "ON"
        End If
        '-----------------
        FilePath = "C:\Program Files\ZALREVAN\DATA"
        ' First run only: create the data folder and seed it with NOTHING.JPG from the current
        ' directory. An existing folder is left alone even if the image is missing, and a missing
        ' source image makes CopyFile throw.
        If Not My.Computer.FileSystem.DirectoryExists(FilePath) Then
            My.Computer.FileSystem.CreateDirectory(FilePath)
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory & "\NOTHING.JPG", FilePath & "\NOTHING.JPG")
        End If
        ' The trailing backslash lets BackUpPath, CsvPath and callers add names without a
        ' separator.
        FilePath &= "\"
        '-----------------
        BackUpPath = FilePath & "BACKUP"
        ' A newly created backup folder receives a copy of the shipped database under the name
        ' PRIVIVEX-MST.mdb; the copy happens once, when the folder is created, not on later
        ' starts.
        If Not My.Computer.FileSystem.DirectoryExists(BackUpPath) Then
            My.Computer.FileSystem.CreateDirectory(BackUpPath)
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory & "\" & DB_NAME, BackUpPath & "\PRIVIVEX-MST.mdb")
        End If
        '-----------------
        CsvPath = FilePath & "CSV"
        ' The CSV folder is created on demand and gets no seed files.
        If Not My.Computer.FileSystem.DirectoryExists(CsvPath) Then My.Computer.FileSystem.CreateDirectory(CsvPath)

    End Sub
    '--------------------------------------------
    Public Sub Access_Log(ByVal fLog As String)
        '--------------------------------------------
        AccessLog &= "[" & Now & "]" & vbCrLf
        ' Nothing here writes the log to disk; callers read AccessLog if they need it.
        AccessLog &= fLog & vbCrLf & vbCrLf

    End Sub
    '--------------------------------------------
    Public Sub Access_Open()
        '--------------------------------------------

        '-----------------
        If MstPath = "" Then Exit Sub
        '-----------------

        '-----------------
        myConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
        & MstPath & "\" & DB_NAME                                           'ConnectionString
        ' The string is logged before the open is tried, so it is in the log even when opening
        ' fails.
        Access_Log("Access_Open:" & myConnectionString)

        '-----------------
        Try
            ' Each connection opens in its own Try, so a failure on the first is logged and shown
            ' and the second is still attempted; the failed connection's transaction stays unset.
            myConnection = New OleDb.OleDbConnection(myConnectionString)    'Connection 1
            myConnection.Open()                                             'Open    1
            ' The transaction starts immediately and stays open; changes sent through
            ' Access_Execute reach the file only when Access_Commit runs.
            myTransaction = myConnection.BeginTransaction()                 'Transaction set
        Catch ex As System.Exception
            Access_Log(ex.Message)
            MsgBox(ex.Message)
        End Try

        Try
            ' Second connection to the same database with its own transaction, so readers opened
            ' here do not collide with commands on the main connection.
            subConnection = New OleDb.OleDbConnection(myConnectionString)   'Connection 2
            subConnection.Open()                                            'Open        2
            subTransaction = subConnection.BeginTransaction()               'Transaction set
        Catch ex As System.Exception
            Access_Log("ERR：" & ex.Message)
            MsgBox(ex.Message)
        End Try

        '------------------------------
    End Sub
    '--------------------------------------------
    Public Function Access_Execute(ByVal mySelect As String) As OleDb.OleDbDataReader
        '--------------------------------------------
        Access_Execute = tblReader
        '-----------------
        If MstPath = "" Then Exit Function
        '-----------------
        mySelect = Trim(mySelect)
        Access_Log("Access_Execute:" & mySelect)
        '-----------------
        Try
            myCommand = New OleDb.OleDbCommand(mySelect, myConnection)      ' runExecute
            ' With a transaction pending on the connection, ADO.NET requires the command to carry
            ' it, so each command is tied to the current myTransaction.
            myCommand.Transaction = myTransaction
            myCommand.ExecuteNonQuery()

            ' Only text whose first six characters read SELECT, in any case, yields a live reader;
            ' leading spaces are already trimmed. Text starting with a parenthesis or a comment
            ' returns the previous tblReader instead, as do all other statements.
            If Left(mySelect, 6).ToUpper = "SELECT" Then                    ' runExecute Select
                Access_Execute = myCommand.ExecuteReader()                  '
            End If
        Catch ex As System.Exception
            Access_Log("ERR：" & ex.Message)
            MsgBox(ex.Message & vbCrLf & vbCrLf & mySelect)
            ' On failure every uncommitted change on the main connection is rolled back, not just
            ' this statement, and a new transaction begins so the next call still has one; the
            ' function then returns the old tblReader.
            myTransaction.Rollback()
            myTransaction = myConnection.BeginTransaction()
        End Try
    End Function
    '--------------------------------------------
    Public Sub Access_Commit()
        '--------------------------------------------
        '-----------------
        If MstPath = "" Then Exit Sub
        '-----------------
        Access_Log("Access_Commit")

        Try
            ' Commits everything sent through Access_Execute since the last commit or rollback.
            myTransaction.Commit()                                          'Commit
        Catch ex As System.Exception
            Access_Log("ERR：" & ex.Message)
            MsgBox(ex.Message)
            ' After a failed commit the rollback is attempted only while the transaction is still
            ' bound; a completed transaction reports Nothing for Connection, and rolling it back
            ' would throw.
            If myTransaction.Connection IsNot Nothing Then myTransaction.Rollback()
        End Try
        ' Runs after success and failure alike, so the main connection always has an open
        ' transaction for the next Access_Execute.
        myTransaction = myConnection.BeginTransaction()
    End Sub
    '--------------------------------------------
    Public Function Access_Execute_Sub(ByVal mySelect As String) As OleDb.OleDbDataReader
        '--------------------------------------------
        Access_Execute_Sub = subReader
        '-----------------
        If MstPath = "" Then Exit Function
        '-----------------
        mySelect = Trim(mySelect)
        Access_Log("Access_Execute_Sub:" & mySelect)
        '-----------------
        Try
            ' Same flow as Access_Execute, but on the second connection and its transaction; a
            ' failure here is logged but shows no message box.
            subCommand = New OleDb.OleDbCommand(mySelect, subConnection)    ' runExecute
            subCommand.Transaction = subTransaction
            subCommand.ExecuteNonQuery()

            ' A non-SELECT statement or a failed one returns the existing subReader object
            ' unchanged.
            If Left(mySelect, 6).ToUpper = "SELECT" Then                    ' runExecute Select
                Access_Execute_Sub = subCommand.ExecuteReader()             '
            End If
        Catch ex As System.Exception
            Access_Log(ex.Message)
            Access_Log("ERR：" & ex.Message)
            ' The rollback discards any uncommitted statements on the second connection; a new
            ' transaction follows so later reads can run.
            subTransaction.Rollback()
            subTransaction = subConnection.BeginTransaction()
        End Try
    End Function
    '--------------------------------------------
    Public Sub Access_Commit_Sub()
        '--------------------------------------------
        If MstPath = "" Then Exit Sub
        '-----------------
        Access_Log("Access_Commit_Sub")

        Try
            ' Commits statements sent through Access_Execute_Sub; the read helpers in this module
            ' send only SELECTs there.
            subTransaction.Commit()                                          'Commit
        Catch ex As System.Exception
            Access_Log("ERR：" & ex.Message)
            MsgBox(ex.Message)
            If subTransaction.Connection IsNot Nothing Then subTransaction.Rollback()
        End Try
        ' A fresh transaction begins after success or failure, mirroring Access_Commit.
        subTransaction = subConnection.BeginTransaction()

    End Sub
    '--------------------------------------------
    Public Sub Access_Close()
        '--------------------------------------------
        '-----------------
        If MstPath = "" Then
            Exit Sub
        End If
        '-----------------
        Access_Log("Access_Close")
        Try
            ' Each close has its own Try, so the second connection is still closed when the first
            ' fails; closing a connection discards any transaction on it that was not committed.
            myConnection.Close()
        Catch ex As System.Exception
            Access_Log("ERR：" & ex.Message)
            MsgBox(ex.Message)
        End Try
        Try
            ' Closes the reader connection; uncommitted work on it is dropped as for the main
            ' connection.
            subConnection.Close()
        Catch ex As System.Exception
            Access_Log("ERR：" & ex.Message)
            MsgBox(ex.Message)
        End Try
    End Sub
    '------------------------------------------------------------------------------
    Public Sub Jisya_Data_Set()
        '------------------------------------------------------------------------------

        jData_kaisya = ""
        jData_Adl1 = ""
        jData_Adl2 = ""
        jData_Tel = ""
        jData_Fax = ""
        jData_FURIKOMI1 = ""
        jData_FURIKOMI2 = ""
        jData_FURIKOMI3 = ""
        jData_FURIKOMI4 = ""
        jData_FURIKOMI5 = ""
        jData_FURIKOMI6 = ""

        ' History_Flg '0' selects current rows; sorting by Entry_Day descending and reading one
        ' row takes the newest. The fields were cleared above, so a missing row leaves them empty.
        tblStr = "SELECT * FROM J_KAISYA WHERE History_Flg='0' Order By Entry_Day Desc"
        subReader = Access_Execute_Sub(tblStr)

        ' Only the first row is used; each non-null column overwrites its empty default, and a
        ' null column keeps it.
        If subReader.Read = True Then

            If Not IsDBNull(subReader("JISYA_NAME")) Then jData_kaisya = subReader("JISYA_NAME")
            If Not IsDBNull(subReader("JISYA_JYUSYO1")) Then jData_Adl1 = subReader("JISYA_JYUSYO1")
            If Not IsDBNull(subReader("JISYA_JYUSYO2")) Then jData_Adl2 = subReader("JISYA_JYUSYO2")
            If Not IsDBNull(subReader("TEL")) Then jData_Tel = subReader("TEL")
            If Not IsDBNull(subReader("FAX")) Then jData_Fax = subReader("FAX")

            If Not IsDBNull(subReader("FURIKOMI_1")) Then jData_FURIKOMI1 = subReader("FURIKOMI_1")
            If Not IsDBNull(subReader("FURIKOMI_2")) Then jData_FURIKOMI2 = subReader("FURIKOMI_2")
            If Not IsDBNull(subReader("FURIKOMI_3")) Then jData_FURIKOMI3 = subReader("FURIKOMI_3")
            If Not IsDBNull(subReader("FURIKOMI_4")) Then jData_FURIKOMI4 = subReader("FURIKOMI_4")
            If Not IsDBNull(subReader("FURIKOMI_5")) Then jData_FURIKOMI5 = subReader("FURIKOMI_5")
            If Not IsDBNull(subReader("FURIKOMI_6")) Then jData_FURIKOMI6 = subReader("FURIKOMI_6")
        End If
        ' Closed before the next query because the second connection allows only one open reader
        ' at a time.
        subReader.Close()

        sData_UseF_CAR = False
        sData_UseF_SYAIN = False
        sData_UseF_BIHIN = False
        sData_UseF_OTHER = False
        sData_UseF_BUAI = False
        sData_UseF_SKILL = False
        sData_DefF_CAR = False
        sData_DefF_SYAIN = False
        sData_DefF_BIHIN = False
        sData_DefF_OTHER = False
        sData_DefF_BUAI = False
        sData_DefF_SKILL = False
        sData_UseF_UKE = False
        sData_DefF_UKE = False
        sData_DevF = False

        DB_BAK_FLG = False
        sData_First_Url = ""

        ' Same newest-current-row rule for the settings table; Boolean columns convert to the
        ' Boolean fields on assignment.
        tblStr = "SELECT * FROM ZALREVAN_SYSTEM WHERE History_Flg='0' Order By Entry_Day Desc"
        subReader = Access_Execute_Sub(tblStr)

        ' With no settings row, every switch stays False and the fields that were not cleared keep
        ' their earlier values.
        If subReader.Read = True Then

            If Not IsDBNull(subReader("USE_FLG_CAR")) Then sData_UseF_CAR = subReader("USE_FLG_CAR")
            If Not IsDBNull(subReader("USE_FLG_SYAIN")) Then sData_UseF_SYAIN = subReader("USE_FLG_SYAIN")
            If Not IsDBNull(subReader("USE_FLG_SKILL")) Then sData_UseF_SKILL = subReader("USE_FLG_SKILL")
            If Not IsDBNull(subReader("USE_FLG_BIHIN")) Then sData_UseF_BIHIN = subReader("USE_FLG_BIHIN")
            If Not IsDBNull(subReader("USE_FLG_OTHER")) Then sData_UseF_OTHER = subReader("USE_FLG_OTHER")
            If Not IsDBNull(subReader("USE_FLG_BUAI")) Then sData_UseF_BUAI = subReader("USE_FLG_BUAI")
            If Not IsDBNull(subReader("DEF_FLG_CAR")) Then sData_DefF_CAR = subReader("DEF_FLG_CAR")
            If Not IsDBNull(subReader("DEF_FLG_SYAIN")) Then sData_DefF_SYAIN = subReader("DEF_FLG_SYAIN")
            If Not IsDBNull(subReader("DEF_FLG_SKILL")) Then sData_DefF_SKILL = subReader("DEF_FLG_SKILL")
            If Not IsDBNull(subReader("DEF_FLG_BIHIN")) Then sData_DefF_BIHIN = subReader("DEF_FLG_BIHIN")
            If Not IsDBNull(subReader("DEF_FLG_OTHER")) Then sData_DefF_OTHER = subReader("DEF_FLG_OTHER")
            If Not IsDBNull(subReader("DEF_FLG_BUAI")) Then sData_DefF_BUAI = subReader("DEF_FLG_BUAI")
            If Not IsDBNull(subReader("USE_FLG_SITAUKE")) Then sData_UseF_UKE = subReader("USE_FLG_SITAUKE")
            If Not IsDBNull(subReader("DEF_FLG_SITAUKE")) Then sData_DefF_UKE = subReader("DEF_FLG_SITAUKE")
            If Not IsDBNull(subReader("USE_FLG_DEBAG")) Then sData_DevF = subReader("USE_FLG_DEBAG")
            If Not IsDBNull(subReader("FIRST_URL")) Then sData_First_Url = subReader("FIRST_URL")
            ' MAP_Url, Train_Url, Syohi_Zei, DB_Ver and the BAN_ and LOGIN_ fields were not
            ' cleared beforehand, so a null column leaves the previous value in place.
            If Not IsDBNull(subReader("MAP_Url")) Then MAP_Url = subReader("MAP_Url")
            If Not IsDBNull(subReader("Train_Url")) Then Train_Url = subReader("Train_Url")

            If Not IsDBNull(subReader("Syohi_Zei")) Then sData_Syohi_Zei = subReader("Syohi_Zei")
            If Not IsDBNull(subReader("DB_Ver")) Then DB_Ver = subReader("DB_Ver")
            '-----------------
            'ZALREVAN_SYSTEM
            '-----------------
            If Not IsDBNull(subReader("BAN_INS_DAY")) Then BAN_INS_DAY = subReader("BAN_INS_DAY")
            ' BAN_ID and BAN_INS_DAY loaded here are what BAN_PASS_CHK tests for emptiness, so
            ' this method has to run before that check or the check will generate and store new
            ' values.
            If Not IsDBNull(subReader("BAN_ID")) Then BAN_ID = subReader("BAN_ID")
            If Not IsDBNull(subReader("BAN_Pass")) Then BAN_Pass = subReader("BAN_Pass")
            If Not IsDBNull(subReader("LOGIN_Pass")) Then LOGIN_Pass = subReader("LOGIN_Pass")

            If Not IsDBNull(subReader("DB_BAK_FLG")) Then DB_BAK_FLG = subReader("DB_BAK_FLG")
        End If
        ' The reader is closed here so later helpers can reuse the second connection.
        subReader.Close()

    End Sub
    '------------------------------------------------------------------------------
    Public Function Jisya_Data_Str()
        '------------------------------------------------------------------------------
        Jisya_Data_Str = ""
        ' Builds a block of five labelled lines between dashed rules from the jData_ fields; the
        ' FURIKOMI fields are not part of it, and fields still empty print as bare labels.
        Dim tXt As String = "----------------------------------------------------" & vbCrLf
        tXt &= "会社名：" & jData_kaisya & vbCrLf
        tXt &= "住所1：" & jData_Adl1 & vbCrLf
        tXt &= "住所2：" & jData_Adl2 & vbCrLf
        tXt &= "TEL：" & jData_Tel & vbCrLf
        tXt &= "FAX：" & jData_Fax & vbCrLf
        tXt &= "----------------------------------------------------" & vbCrLf

        ' The function name was set to "" first, but the built text is what is returned.
        Return tXt

    End Function
    '------------------------------------------------------------------------------
    Public Sub BAN_PASS_CHK()
        '------------------------------------------------------------------------------
        Dim idaAry() As String
        Dim NeedPass As String
        Dim ii As Integer
        '-----------------
        '初回規定処理：番割クラウドパス決定
        '-----------------
        If BAN_ID = "" Then
            ' Randomize without an argument seeds Rnd from the system timer, so each first run
            ' draws a different ID.
            Randomize()

            ' Rnd returns a value from 0 up to but not including 1; times 9999 and formatted to
            ' four digits with rounding, each group lands in 0000 to 9999, giving four
            ' hyphen-joined groups.
            BAN_ID = Format(Rnd() * 9999, "0000") _
            & "-" & Format(Rnd() * 9999, "0000") _
            & "-" & Format(Rnd() * 9999, "0000") _
            & "-" & Format(Rnd() * 9999, "0000")

            ' The new ID is written to every current settings row and committed at once on the
            ' main connection; a BAN_ID that is Nothing also counts as empty in the VB comparison
            ' above.
            tblStr = "UPDATE ZALREVAN_SYSTEM SET BAN_ID='" & BAN_ID & "' WHERE History_Flg='0'"
            Access_Execute(tblStr)
            Access_Commit()
        End If
        Access_Log("BAN_ID:" & BAN_ID)

        '-----------------
        'インストール日決定
        '-----------------
        If BAN_INS_DAY = "" Then
            ' Mid(Now, 1, 10) keeps the leading ten characters of the current date-time text; with
            ' a ten-character short date such as yyyy/MM/dd that is exactly the date, which CDate
            ' parses back below.
            BAN_INS_DAY = Mid(Now, 1, 10)
            tblStr = "UPDATE ZALREVAN_SYSTEM SET BAN_INS_DAY='" & BAN_INS_DAY & "' WHERE History_Flg='0'"
            Access_Execute(tblStr)
            Access_Commit()
        End If
        Access_Log("BAN_INS_DAY:" & BAN_INS_DAY)

        '-----------------
        '番割クラウドパス照合　⇒認証OK
        '-----------------
        If BAN_ID <> "" And BAN_Pass <> "" Then
            ' Derived pass: each numeric hyphen group is reduced mod 7 and the digits are joined.
            ' For 0012-3456-0700-9999: 12 mod 7 = 5, 3456 mod 7 = 5, 700 mod 7 = 0, 9999 mod 7 =
            ' 3, giving "5503"; a non-numeric group adds nothing.
            idaAry = Split(BAN_ID, "-")
            NeedPass = ""
            For ii = 0 To idaAry.Length - 1
                If IsNumeric(idaAry(ii)) Then NeedPass &= CInt(idaAry(ii)) Mod 7
            Next
            Access_Log("NEED_ID:****")
            ' The match is an exact string comparison; a mismatch leaves BAN_Share_FLG as it was.
            If NeedPass = BAN_Pass Then
                BAN_Share_FLG = "OK"
            End If
        End If
        ' The pass is written to the log only as asterisks; the ID and resulting flag are logged
        ' in full.
        Access_Log("BAN_ID:" & BAN_ID)
        Access_Log("BAN_Pass:****")
        Access_Log("BAN_Share_FLG:" & BAN_Share_FLG)

        '-----------------
        'インストール日より100日以内ならOK
        '-----------------
        If DateAdd("d", 100, CDate(BAN_INS_DAY)) > Now Then
            ' Reached while the install day plus 100 days is still later than now; CDate throws if
            ' BAN_INS_DAY is not a date in the current culture.
            BAN_Use_FLG = "OK"
        End If
        Access_Log("BAN_Use_FLG:" & BAN_Use_FLG)


    End Sub
    '------------------------------------------------------------------------------
    Public Function BW_DaySel_PuruS_ListGET()
        '------------------------------------------------------------------------------
        BW_DaySel_PuruS_ListGET = ""
        '-----------------
        tblStr = "SELECT VIEW_S FROM J_STATUS_MST"
        ' Day-class rows of J_STATUS_MST, current and Division_Flg '0', in View_Order. Each VIEW_S
        ' ends with CRLF, so splitting the result on CRLF leaves one trailing empty entry, which
        ' the per-day generators below skip.
        tblStr &= " WHERE History_Flg='0' AND Division_Flg='0' AND CLASS_B='Day_Class'"
        tblStr &= " Order By View_Order ASC"
        '-----------------
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read = True
            ' A null VIEW_S adds just the line break.
            BW_DaySel_PuruS_ListGET += subReader("VIEW_S") & vbCrLf
        Loop
        '-----------------
        subReader.Close()
        '-----------------
    End Function
    '------------------------------------------------------------------------------
    Public Function BW_DaySel_TimeStatusGET(ByVal fSel As String, ByVal fTime As String)
        '------------------------------------------------------------------------------
        BW_DaySel_TimeStatusGET = ""
        '-----------------
        If fSel = "" Or fTime = "" Then
            ' Both arguments are required; otherwise a message is shown and "" is returned with no
            ' query.
            MsgBox("日区分時間取得のステータス設定エラー！")
            '-----------------
        Else
            '-----------------
            tblStr = "SELECT TIME_START,TIME_END FROM J_STATUS_MST"
            tblStr &= " WHERE History_Flg='0' AND Division_Flg='0' AND CLASS_B='Day_Class'"
            tblStr &= " And VIEW_S='" & fSel & "'"
            ' If several rows share this VIEW_S, the one with the earliest TIME_START is read.
            tblStr &= " Order By TIME_START ASC"
            '-----------------
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                ' fTime "S" returns TIME_START and "E" returns TIME_END; any other code returns ""
                ' while still running the query.
                If fTime = "S" Then
                    BW_DaySel_TimeStatusGET = subReader("TIME_START")
                ElseIf fTime = "E" Then
                    BW_DaySel_TimeStatusGET = subReader("TIME_END")
                End If

            End If
            '-----------------
            subReader.Close()
            '-----------------
        End If

    End Function
    '------------------------------------------------------------------------------
    Public Function BW_ST_PuruB_ListGET(ByVal clsB As String, ByVal clsS As String)
        '------------------------------------------------------------------------------
        BW_ST_PuruB_ListGET = ""
        ' clsB only has to be non-empty; the query itself always filters on the SYAIN class
        ' regardless of its value.
        If clsB <> "" Then
            '-----------------
            tblStr = "SELECT CLASS_S,VIEW_B FROM J_STATUS_MST"
            tblStr &= " WHERE History_Flg='0' AND Division_Flg='0' AND CLASS_B='SYAIN'"
            ' An empty clsS lists every sub-class; a given clsS narrows to that one.
            If clsS <> "" Then tblStr &= " And CLASS_S='" & clsS & "'"
            tblStr &= " Order By CLASS_S ASC, View_Order ASC"
            '-----------------
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            Do While subReader.Read = True
                If clsS <> "" Then
                    BW_ST_PuruB_ListGET += subReader("VIEW_B") & vbCrLf
                Else
                    ' With no clsS each line is CLASS_S-VIEW_B, for example S1-X, so callers can
                    ' tell sub-classes apart in the combined list.
                    BW_ST_PuruB_ListGET += subReader("CLASS_S") & "-" & subReader("VIEW_B") & vbCrLf
                End If
            Loop
            '-----------------
            subReader.Close()
            '-----------------
        Else
            ' An empty clsB shows this message and returns "".
            MsgBox("関数ステータスエラー(001)")
        End If
        '------------------------------------------------------------------------------
        Return BW_ST_PuruB_ListGET
        '------------------------------------------------------------------------------
    End Function
    '------------------------------------------------------------------------------
    Public Function BW_ST_PuruS_ListGET(ByVal clsB As String, ByVal clsS As String)
        '------------------------------------------------------------------------------
        BW_ST_PuruS_ListGET = ""
        If clsB <> "" Then
            '-----------------
            tblStr = "SELECT CLASS_S,VIEW_S FROM J_STATUS_MST"
            ' Same query as BW_ST_PuruB_ListGET but returning VIEW_S; clsB again only gates the
            ' call.
            tblStr &= " WHERE History_Flg='0' AND Division_Flg='0' AND CLASS_B='SYAIN'"
            If clsS <> "" Then tblStr &= " And CLASS_S='" & clsS & "'"
            tblStr &= " Order By CLASS_S ASC, View_Order ASC"
            '-----------------
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            Do While subReader.Read = True
                If clsS <> "" Then
                    BW_ST_PuruS_ListGET += subReader("VIEW_S") & vbCrLf
                Else
                    ' Lines read CLASS_S-VIEW_S when clsS is empty, mirroring the VIEW_B variant.
                    BW_ST_PuruS_ListGET += subReader("CLASS_S") & "-" & subReader("VIEW_S") & vbCrLf
                End If
            Loop
            subReader.Close()
            '-----------------
        Else
            MsgBox("関数ステータスエラー(001)")
        End If
        '------------------------------------------------------------------------------
    End Function
    '------------------------------------------------------------------------------
    Public Function BW_ST_ClsS_ListGET()
        '------------------------------------------------------------------------------
        BW_ST_ClsS_ListGET = ""
        '-----------------
        tblStr = "SELECT Distinct CLASS_S FROM J_STATUS_MST"
        ' No Division_Flg or CLASS_B filter here: sub-class names from every status class,
        ' de-duplicated and sorted as text.
        tblStr &= " WHERE History_Flg='0'"
        tblStr &= " Order By CLASS_S ASC"
        '-----------------
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read
            BW_ST_ClsS_ListGET += subReader("CLASS_S") & vbCrLf
        Loop
        subReader.Close()
        '------------------------------------------------------------------------------
    End Function
    '------------------------------------------------------------------------------
    Public Function BW_Syohin_ListGET(ByVal fOya As String)
        '------------------------------------------------------------------------------
        BW_Syohin_ListGET = ""
        '-----------------
        tblStr = "SELECT Distinct SAGYO_NAME, View_Order FROM J_SYOHIN_MST"
        ' DISTINCT covers SAGYO_NAME together with View_Order, so a name stored under two
        ' different orders appears twice in the list.
        tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
        ' An empty fOya lists names across all OYA values.
        If fOya <> "" Then
            tblStr &= " And OYA='" & fOya & "'"
            '-----------------
        End If
        tblStr &= " Order By View_Order ASC"
        '-----------------
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read = True
            BW_Syohin_ListGET += subReader("SAGYO_NAME") & vbCrLf
        Loop
        subReader.Close()

    End Function
    '------------------------------------------------------------------------------
    Public Function BW_PuruS_ListGET(ByVal Category As String)
        '------------------------------------------------------------------------------
        BW_PuruS_ListGET = ""
        ' Category must be non-empty; rows are limited to current, Division_Flg '0' entries of a
        ' fixed SYS_NAME and sorted by View_Order.
        If Category <> "" Then
            '-----------------
            tblStr = "SELECT VIEW_S FROM BPS_PURU"
            ' The same filter is used by BW_PuruB_ListGET, so the S and B lists for one Category
            ' line up row for row.
            tblStr &= " WHERE History_Flg='0' AND Division_Flg='0' AND SYS_NAME='ZALREVAN'"
            tblStr &= " And CLASS='" & Category & "'"
            tblStr &= " Order By View_Order"
            '-----------------
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            Do While subReader.Read = True
                BW_PuruS_ListGET += subReader("VIEW_S") & vbCrLf
            Loop
            subReader.Close()
        Else
            MsgBox("関数ステータスエラー(002)")
        End If
    End Function
    '------------------------------------------------------------------------------
    Public Function BW_PuruB_ListGET(ByVal Category As String)
        '------------------------------------------------------------------------------
        BW_PuruB_ListGET = ""
        ' Counterpart of BW_PuruS_ListGET returning VIEW_B; an empty Category gives message 003
        ' and "".
        If Category <> "" Then
            '-----------------
            tblStr = "SELECT VIEW_B FROM BPS_PURU"
            tblStr &= " WHERE History_Flg='0' AND Division_Flg='0' AND SYS_NAME='ZALREVAN'"
            tblStr &= " And CLASS='" & Category & "'"
            tblStr &= " Order By View_Order"
            '-----------------
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            Do While subReader.Read = True
                BW_PuruB_ListGET += subReader("VIEW_B") & vbCrLf
            Loop
            subReader.Close()
        Else
            MsgBox("関数ステータスエラー(003)")
        End If
    End Function
    '------------------------------------------------------------------------------
    Public Function Last_Num_Get(ByVal tbl As String, ByVal Category As String, ByVal Serial As String) As String
        '------------------------------------------------------------------------------
        Last_Num_Get = ""
        '-----------------
        '※Category::CODE項目名
        '-----------------
        tblStr = "Select " & Category & " From " & tbl _
        & " Where " & Category & " Like '" & Serial & "%'" _
        & " Order By " & Category & " Desc"
        ' Category names the code column and Serial its prefix; the descending text sort makes the
        ' first row the highest code with that prefix. With C0001 and C0012 under prefix C it
        ' returns C0012; History_Flg is not filtered, so older rows count too.
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        If subReader.Read = True Then
            ' The highest existing code is returned as text; callers derive the next number from
            ' it.
            Last_Num_Get = subReader(Category)
        Else
            ' With no matching code the result is ten zeros, so numeric parsing by callers starts
            ' from 0.
            Last_Num_Get = "0000000000"
        End If
        '-----------------
        subReader.Close()

    End Function
    '------------------------------------------------------------------------------
    Public Function Serial_Make(ByVal fHead As String, ByVal fSerial As Integer) As String
        '------------------------------------------------------------------------------
        Return fHead & Mid(Now, 3, 2) & Format(fSerial, "0000")
        '-----------------

    End Function
    '------------------------------------------------------------------------------
    Public Function BW_SQL_TextGET(ByVal tblStr As String, ByVal fCol As String)
        '------------------------------------------------------------------------------
        BW_SQL_TextGET = ""
        '-----------------
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read
            ' Runs any SQL text on the second connection and returns the named column of each row,
            ' one value per line.
            BW_SQL_TextGET += subReader(fCol) & vbCrLf
        Loop
        '-----------------
        subReader.Close()
        '-----------------

    End Function
    '------------------------------------------------------------------------------
    Function BW_SQL_TextGET2(ByVal tblStr As String)
        '------------------------------------------------------------------------------
        Dim tCol As String = ""
        Dim ii As Integer
        '-----------------

        BW_SQL_TextGET2 = ""
        ' Surrounding spaces are trimmed and line breaks removed so multi-line SQL runs as one
        ' statement; SQL that ends up empty returns "" without a query.
        tblStr = Trim(tblStr)
        tblStr = Replace(tblStr, vbCrLf, "")
        If tblStr = "" Then Exit Function
        '-----------------
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read
            tCol = ""
            ' Fields are joined with ] and each row ends with CRLF; a row of C001, X, null, 12
            ' gives C001]X]]12, keeping field positions even when a value is null.
            For ii = 0 To subReader.FieldCount - 1
                If ii <> 0 Then
                    tCol &= "]"
                End If
                ' Numeric values are appended as they are; other non-null values lose their line
                ' breaks so a row stays on one line; nulls add nothing between the separators.
                If IsNumeric(subReader(ii)) Then
                    tCol &= subReader(ii)
                Else
                    If IsDBNull(subReader(ii)) = False Then
                        tCol &= Replace(subReader(ii), vbCrLf, "")
                    End If
                End If
            Next
            BW_SQL_TextGET2 += tCol & vbCrLf
        Loop
        '-----------------
        subReader.Close()
        '-----------------

    End Function
    '------------------------------------------------------------------------------
    Public Function BW_DayTime_GET(ByVal fDay As String, ByVal gMode As String) As String
        '------------------------------------------------------------------------------

        BW_DayTime_GET = ""
        '-----------------
        If fDay = "" Or gMode = "" Then
            ' Both arguments are required; an empty one shows a message and returns "".
            MsgBox("日付区分未設定エラー、Error：001")
            Exit Function
        End If
        '-----------------
        tblStr = "SELECT DISTINCT Time_Start, Time_End FROM J_STATUS_MST Where History_Flg ='0' And Class_B='Day_Class'"
        ' Unlike BW_DaySel_TimeStatusGET there is no Division_Flg filter and no ordering, so with
        ' several time pairs the row read first is whichever the database returns first.
        tblStr &= " And View_S='" & fDay & "'"
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        If subReader.Read = True Then
            ' gMode "S" gives Time_Start and "E" gives Time_End; other codes return "".
            If gMode = "S" Then
                BW_DayTime_GET = subReader("Time_Start")
            ElseIf gMode = "E" Then
                BW_DayTime_GET = subReader("Time_End")
            End If
        End If
        subReader.Close()
        '-----------------
    End Function
    '------------------------------------------------------------------------------
    Public Function PuruDataGet_YearMonth() As String
        '------------------------------------------------------------------------------
        Dim fDay As Date
        Dim ii As Integer
        '-----------------
        PuruDataGet_YearMonth = ""
        '-----------------
        fDay = CDate(Mid(Now, 1, 8) & "01")
        ' The first eight characters of Now keep the year/month prefix, so appending 01 gives the
        ' first of this month; the loop then lists 25 months, twelve back to twelve ahead, each as
        ' its first seven characters (yyyy/MM).
        For ii = -12 To 12
            PuruDataGet_YearMonth &= Mid(DateAdd("m", ii, fDay), 1, 7) & vbCrLf
        Next

    End Function
    '------------------------------------------------------------------------------
    Public Function PuruDataGet_Day() As String
        '------------------------------------------------------------------------------
        Dim ii As Integer
        '-----------------
        PuruDataGet_Day = ""
        '-----------------
        For ii = 0 To 31
            ' Lists 00 through 31, 32 zero-padded entries, each followed by CRLF.
            PuruDataGet_Day &= Format(ii, "00") & vbCrLf
        Next

    End Function
    '------------------------------------------------------------------------------
    Public Function NowMonth_LastDay() As String
        '------------------------------------------------------------------------------
        NowMonth_LastDay = Month_LastDay_Get(Now)


    End Function
    '------------------------------------------------------------------------------
    Public Function Month_LastDay_Get(ByVal fYM As String) As String
        '------------------------------------------------------------------------------
        Dim fDay As Date

        '-----------------
        Month_LastDay_Get = ""
        '-----------------
        If IsDate(fYM) = False Then
            ' A value that is not a date shows a message and returns "".
            MsgBox(fYM & "は日付ではありません")
            Exit Function
        End If
        '-----------------
        fDay = CDate(Left(fYM, 7) & "/01")
        ' Left(fYM, 7) plus /01 is the first of the month; one month forward then one day back is
        ' the month's last day. For yyyy/04/15: yyyy/04/01, yyyy/05/01, yyyy/04/30, returning
        ' "30".
        fDay = DateAdd("m", 1, fDay)
        ' Subtracting the day after moving the month handles 28-, 29-, 30- and 31-day months
        ' alike, leap February included.
        fDay = DateAdd("d", -1, fDay)
        '-----------------
        Month_LastDay_Get = Mid(fDay, 9, 2)


    End Function
    '------------------------------------------------------------------------------
    Public Function Sime_Day_Get(ByVal fDay As Date, ByVal fSime As String) As String
        '------------------------------------------------------------------------------
        ' Closing day fSime in the month of fDay; a day past the month's last day (30 in February)
        ' closes on the last day.
        Sime_Day_Get = Mid(fDay, 1, 8) & Format(Math.Min(Val(fSime), Val(Month_LastDay_Get(fDay))), "00")

    End Function
    '------------------------------------------------------------------------------
    Public Function PuruDataGet_Time() As String
        '------------------------------------------------------------------------------
        Dim TimeStr As String = "00:00" & vbCrLf
        Dim SetTime As Date
        Dim EndTime As Date
        '-----------------
        SetTime = CDate(Mid(Now, 1, 10) & " 00:15")
        EndTime = CDate(Mid(Now, 1, 10) & " 23:59")

        ' Starts at 00:15 because 00:00 is already listed. After 23:45 the next step is 00:00 of
        ' the next day, past EndTime, so the loop ends and 24:00 is appended: 97 entries in all.
        Do While SetTime < EndTime
            TimeStr &= Format(SetTime, "HH:mm") & vbCrLf
            ' "n" is the minute interval for DateAdd; each pass adds 15 minutes.
            SetTime = DateAdd("n", 15, SetTime)
        Loop
        '-----------------
        TimeStr &= "24:00" & vbCrLf

        Return TimeStr
    End Function
    '------------------------------------------------------------------------------
    Public Function PuruDataGet_ZanTime() As String
        '------------------------------------------------------------------------------
        Dim fData As Double
        '-----------------
        PuruDataGet_ZanTime = ""
        '-----------------
        fData = 0.25
        ' Lists 0.25 to 4 in quarter steps, 16 entries; 0.25 is exact in binary, so repeated
        ' addition reaches 4 exactly and 4 is included. Values are written with the culture's
        ' decimal separator.
        Do While fData <= 4
            PuruDataGet_ZanTime &= fData & vbCrLf
            fData = fData + 0.25
        Loop
        '-----------------
    End Function
    '------------------------------------------------------------------------------
    Public Function PuruDataGet_Cnt() As String
        '------------------------------------------------------------------------------
        Dim ii As Integer
        '-----------------
        PuruDataGet_Cnt = ""
        '-----------------
        For ii = 0 To 30
            ' Lists 0 through 30, 31 entries.
            PuruDataGet_Cnt &= ii & vbCrLf
        Next

    End Function
    '------------------------------------------------------------------------------
    Public Function BM_User_PuruListGET(ByVal tCode As String)
        '------------------------------------------------------------------------------
        BM_User_PuruListGET = ""

        ' An empty tCode returns "" without a query or message; otherwise TANTOU_NAME values for
        ' that TORIHIKI_CODE are listed.
        If tCode <> "" Then
            '-----------------
            tblStr = "SELECT TANTOU_NAME FROM T_TANTOU"
            tblStr &= " WHERE History_Flg='0' AND Division_Flg='0'"
            tblStr &= " And TORIHIKI_CODE='" & tCode & "'"
            ' Sorted by TANTOU_FURI, so the list order follows that column, not TANTOU_NAME.
            tblStr &= " Order By TANTOU_FURI"
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            Do While subReader.Read
                BM_User_PuruListGET += subReader("TANTOU_NAME") & vbCrLf
            Loop
            subReader.Close()
        End If
    End Function
    '------------------------------------------------------------------------------
    Public Function BW_Tanka_ADD(ByVal fOYA As String, ByVal fSyohin As String, ByVal wCode As String) As Integer
        '------------------------------------------------------------------------------

        '------------------------------------------------------------------------------
        Dim fView As Integer
        Dim wMSG As String
        Dim KAI, URI, U_ZAN, K_ZAN, U_CIKOKU, K_CIKOKU, K_CYAKUCYUSI, U_CYAKUCYUSI As Integer
        Dim UseCnt As Integer
        Dim AddHit As Integer
        BW_Tanka_ADD = 0
        wMSG = ""

        ' wCode is the OYA_CODE the copied rows are filed under; without it a message is shown and
        ' 0 returned before any query.
        If wCode = "" Then wMSG &= "データコードが未設定です" & vbCrLf
        '-----------------
        If wMSG <> "" Then
            MsgBox(wMSG)
            Exit Function
        End If
        '---------------------------
        '対象単価データ取得（基本の単価データよりのコピー処理）
        '---------------------------
        tblStr = "SELECT * FROM J_SYOHIN_MST WHERE History_Flg='0' And Division_Flg='0'"
        ' Source rows are the TYPE_S 'A' rows of J_SYOHIN_MST, narrowed by OYA and SYOHIN_NAME
        ' when those arguments are given.
        tblStr &= " And Type_S='A'"
        If fOYA <> "" Then
            tblStr &= " And OYA='" & fOYA & "'"
            '-----------------
        End If
        If fSyohin <> "" Then
            tblStr &= " And SYOHIN_NAME='" & fSyohin & "'"
            '-----------------
        End If
        ' The source rows are read on the second connection while the counts and inserts below use
        ' the main one, since each connection holds only one open reader.
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read = True
            '-----------------
            fView = 0
            KAI = 0
            URI = 0
            K_ZAN = 0
            U_ZAN = 0
            K_CIKOKU = 0
            U_CIKOKU = 0
            K_CYAKUCYUSI = 0
            U_CYAKUCYUSI = 0
            ' Null order and amount columns become 0, as they are reset at the top of each pass.
            If IsDBNull(subReader("VIEW_ORDER")) = False Then fView = subReader("VIEW_ORDER")
            If IsDBNull(subReader("MONEY_KAI")) = False Then KAI = subReader("MONEY_KAI")
            If IsDBNull(subReader("MONEY_URI")) = False Then URI = subReader("MONEY_URI")
            If IsDBNull(subReader("MONEY_KAI_Zan")) = False Then K_ZAN = subReader("MONEY_KAI_Zan")
            If IsDBNull(subReader("MONEY_URI_Zan")) = False Then U_ZAN = subReader("MONEY_URI_Zan")
            If IsDBNull(subReader("MONEY_KAI_Cikoku")) = False Then K_CIKOKU = subReader("MONEY_KAI_Cikoku")
            If IsDBNull(subReader("MONEY_URI_Cikoku")) = False Then U_CIKOKU = subReader("MONEY_URI_Cikoku")
            If IsDBNull(subReader("MONEY_KAI_CyakuCyusi")) = False Then K_CYAKUCYUSI = subReader("MONEY_KAI_CyakuCyusi")
            If IsDBNull(subReader("MONEY_URI_CyakuCyusi")) = False Then U_CYAKUCYUSI = subReader("MONEY_URI_CyakuCyusi")
            '-----------------
            '対象_Code重複チェック
            '-----------------
            UseCnt = 0
            '-----------------
            tblStr = "SELECT COUNT(*) From J_SYOHIN_USE WHERE History_Flg='0' And Division_Flg='0'"
            ' A row is skipped when J_SYOHIN_USE already has a current row with this OYA_CODE and
            ' SYOHIN_CODE, so running the copy twice adds nothing the second time.
            tblStr &= " And OYA_CODE='" & wCode & "'"
            tblStr &= " And SYOHIN_CODE='" & subReader("SYOHIN_CODE") & "'"
            ' The count runs in the same main-connection transaction as the inserts, so it sees
            ' rows inserted earlier in this loop.
            tblReader = Access_Execute(tblStr)
            '-----------------
            If tblReader.Read Then
                UseCnt = tblReader(0)
            End If
            tblReader.Close()
            '-----------------
            If UseCnt = 0 Then


                tblStr = "INSERT INTO J_SYOHIN_USE ("
                tblStr &= "SYOHIN_CODE,"
                tblStr &= "HISTORY_FLG,"
                tblStr &= "DIVISION_FLG,"
                tblStr &= "ENTRY_DAY,"
                tblStr &= "TYPE_S,"
                tblStr &= "OYA,"
                tblStr &= "OYA_CODE,"
                tblStr &= "DAY_CLASS,"
                tblStr &= "VIEW_ORDER,"
                tblStr &= "SYOHIN_NAME,"
                tblStr &= "SAGYO_NAME,"
                tblStr &= "SAGYO_NAME2,"
                tblStr &= "BUAI_Flg,"
                tblStr &= "MONEY_KAI,"
                tblStr &= "MONEY_URI,"
                tblStr &= "MONEY_KAI_Zan,"
                tblStr &= "MONEY_URI_Zan,"
                tblStr &= "MONEY_KAI_Cikoku,"
                tblStr &= "MONEY_URI_Cikoku,"
                tblStr &= "DEF_S_TIME,"
                tblStr &= "DEF_E_TIME,"
                tblStr &= "DEF_KOUSOKU_TIME,"
                tblStr &= "DEF_Yasumi_TIME,"
                tblStr &= "MONEY_KAI_CyakuCyusi,"
                tblStr &= "MONEY_URI_CyakuCyusi"
                tblStr &= ") VALUES ("
                ' Text columns have single quotes doubled, and a null becomes "" through & ""
                ' before quoting.
                tblStr &= "'" & subReader("SYOHIN_CODE") & "',"
                tblStr &= "'0',"
                tblStr &= "'0',"
                ' Now is written as a Jet #...# date literal from its text form.
                tblStr &= "#" & Now & "#,"
                tblStr &= "'" & subReader("Type_S") & "',"
                tblStr &= "'" & subReader("OYA") & "',"
                tblStr &= "'" & wCode & "',"
                tblStr &= "'" & subReader("DAY_CLASS") & "',"
                tblStr &= "'" & fView & "',"
                tblStr &= "'" & Replace(subReader("SYOHIN_NAME") & "", "'", "''") & "',"
                tblStr &= "'" & Replace(subReader("SAGYO_NAME") & "", "'", "''") & "',"
                tblStr &= "'" & Replace(subReader("SAGYO_NAME2") & "", "'", "''") & "',"
                ' BUAI_Flg is written unquoted, as a literal value.
                tblStr &= subReader("BUAI_Flg") & ","
                tblStr &= "'" & KAI & "',"
                tblStr &= "'" & URI & "',"
                tblStr &= "'" & K_ZAN & "',"
                tblStr &= "'" & U_ZAN & "',"
                tblStr &= "'" & K_CIKOKU & "',"
                tblStr &= "'" & U_CIKOKU & "',"
                tblStr &= "'" & subReader("DEF_S_TIME") & "',"
                tblStr &= "'" & subReader("DEF_E_TIME") & "',"
                tblStr &= "'" & subReader("DEF_KOUSOKU_TIME") & "',"
                tblStr &= "'" & subReader("DEF_Yasumi_TIME") & "',"
                tblStr &= "'" & K_CYAKUCYUSI & "',"
                tblStr &= "'" & U_CYAKUCYUSI & "'"
                tblStr &= ")"

                Access_Execute(tblStr)
                ' AddHit counts inserted rows and becomes the return value.
                AddHit += 1
            End If
        Loop
        subReader.Close()
        ' One commit covers every insert, after the source reader is closed.
        Access_Commit()
        '-----------------
        BW_Tanka_ADD = AddHit
        '-----------------
        If AddHit = 0 Then
            MsgBox("追加単価は有りません")
        Else
            ' The message names OYA and SYOHIN when both are given, OYA alone when only it is
            ' given, and otherwise shows just the count.
            If fOYA <> "" And fSyohin <> "" Then
                wMSG = fOYA & " - " & fSyohin & "の単価を"
            ElseIf fOYA <> "" Then
                wMSG = fOYA & "の単価を"
            Else
            End If
            MsgBox(wMSG & AddHit & "件追加しました")

        End If

    End Function
    '------------------------------------------------------------------------------
    Public Function BW_Syohin_CodeGET(ByVal fOya As String, ByVal fSyohin As String, ByVal fSagyo As String)
        '------------------------------------------------------------------------------
        BW_Syohin_CodeGET = ""
        '-----------------
        tblStr = "SELECT Distinct SYOHIN_CODE, View_Order FROM J_SYOHIN_MST"
        ' Each of the three filters is added only when its argument is non-empty; with all empty
        ' every current code is listed.
        tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
        If fOya <> "" Then
            tblStr &= " And OYA='" & fOya & "'"
            '-----------------
        End If
        If fSyohin <> "" Then
            tblStr &= " And SYOHIN_NAME='" & fSyohin & "'"
            '-----------------
        End If
        If fSagyo <> "" Then
            tblStr &= " And SAGYO_NAME='" & fSagyo & "'"
            '-----------------
        End If
        ' DISTINCT is over SYOHIN_CODE with View_Order, so a code under two orders appears twice.
        tblStr &= " Order By View_Order ASC"
        '-----------------
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read = True
            BW_Syohin_CodeGET += subReader("SYOHIN_CODE") & vbCrLf
        Loop
        subReader.Close()
    End Function
    '------------------------------------------------------------------------------
    Public Function BW_Syohin_PuruGET(ByVal fOya As String)
        '------------------------------------------------------------------------------
        BW_Syohin_PuruGET = ""
        '-----------------
        tblStr = "SELECT Distinct SYOHIN_NAME, View_Order FROM J_SYOHIN_MST"
        tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
        If fOya <> "" Then
            tblStr &= " And OYA='" & fOya & "'"
            '-----------------
        End If
        tblStr &= " Order By View_Order ASC"
        '-----------------
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read = True
            BW_Syohin_PuruGET += subReader("SYOHIN_NAME") & vbCrLf
        Loop
        subReader.Close()
    End Function
    '------------------------------------------------------------------------------
    Public Function BW_Sagyo_PuruGET(ByVal fOya As String, ByVal fSyohin As String)
        '------------------------------------------------------------------------------
        BW_Sagyo_PuruGET = ""
        '-----------------
        tblStr = "SELECT Distinct SAGYO_NAME, View_Order FROM J_SYOHIN_MST"
        tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
        If fOya <> "" Then
            tblStr &= " And OYA='" & fOya & "'"
            '-----------------
        End If
        If fSyohin <> "" Then
            tblStr &= " And SYOHIN_NAME='" & fSyohin & "'"
            '-----------------
        End If
        tblStr &= " Order By View_Order ASC"
        '-----------------
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        Do While subReader.Read = True
            BW_Sagyo_PuruGET += subReader("SAGYO_NAME") & vbCrLf
        Loop
        subReader.Close()

    End Function
    '---------------------------------------------------------------------------------------
    Public Function BW_Uri_TankaGET(ByVal fGetCell As String, ByVal fG_CODE As String, ByVal fT_CODE As String, ByVal fDAY_CLASS As String, ByVal fSYOHIN_NAME As String, ByVal fSAGYO_NAME As String, ByVal fSAGYO_NAME2 As String) As String
        '---------------------------------------------------------------------------------------

        Dim wT As String
        '-----------------
        wT = ""
        ' Order, stopping at the first value not null, "" or "0": J_SYOHIN_USE for fG_CODE with,
        ' then without, DAY_CLASS; J_SYOHIN_MST for the T_GENBA TYPE_S of fG_CODE, likewise; the
        ' same four for fT_CODE via T_KAISYA; then TYPE_S 'A' master rows. Empty codes skip their
        ' steps; if all fail, the last non-null value read, else "0", is returned.
        BW_Uri_TankaGET = "0"
        '-----------------
        If fGetCell = "" Or fSYOHIN_NAME = "" Then Exit Function 'fGetCell ⇒ ex)URI_TANKA,KAI_TANKA ,fSYOHIN_NAME⇒作業名
        '-----------------
        If fG_CODE <> "" Then
            '------------------------------------------------------
            tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_USE"
            ' fGetCell is spliced in as a column name, so it has to exist in both J_SYOHIN_USE and
            ' J_SYOHIN_MST; every step selects that same column.
            tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
            tblStr &= " And OYA_CODE='" & fG_CODE & "'"
            tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
            ' An empty SAGYO_NAME argument matches rows whose SAGYO_NAME is empty or null, so an
            ' empty value is not a wildcard; SAGYO_NAME2 follows the same rule.
            If fSAGYO_NAME = "" Then
                tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                '-----------------
            End If
            If fSAGYO_NAME2 = "" Then
                tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                '-----------------
            End If
            ' DAY_CLASS narrows this first step only when given.
            If fDAY_CLASS <> "" Then
                tblStr &= " And DAY_CLASS='" & fDAY_CLASS & "'"
                '-----------------
            End If
            ' wT is set to "" above, so these SQL preview boxes stay off; giving wT any text would
            ' show each query before it runs.
            If wT <> "" Then
                MsgBox(tblStr)
            End If
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                ' Only the first matching row is read.
                If IsDBNull(subReader(fGetCell)) = False Then
                    BW_Uri_TankaGET = subReader(fGetCell)
                    ' A hit of "" or "0" does not end the search; the value is kept and returned
                    ' if no later step finds a real one.
                    If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                        subReader.Close()
                        Exit Function
                    End If
                    '-----------------
                End If
            End If
            ' Every exit path closes the reader before the next query on the second connection.
            subReader.Close()
            '★売上単価は業務区分を考慮なし★
            '------------------------------------
            tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_USE"
            tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
            tblStr &= " And OYA_CODE='" & fG_CODE & "'"
            tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
            If fSAGYO_NAME = "" Then
                tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                '-----------------
            End If
            If fSAGYO_NAME2 = "" Then
                tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                '-----------------
            End If
            If wT <> "" Then
                MsgBox(tblStr)
            End If
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                If IsDBNull(subReader(fGetCell)) = False Then
                    BW_Uri_TankaGET = subReader(fGetCell)
                    If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                        subReader.Close()
                        Exit Function
                    End If
                    '-----------------
                End If
            End If
            subReader.Close()

            '------------------------------------------------------
            Dim fTYPEt As String
            fTYPEt = ""
            ' TYPE_S of the fG_CODE row in T_GENBA picks which master price set applies; an empty
            ' or missing TYPE_S skips both master steps.
            tblStr = "SELECT TYPE_S FROM T_GENBA"
            tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
            tblStr &= " And GENBA_CODE='" & fG_CODE & "'"
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                '-----------------
                If IsDBNull(subReader("TYPE_S")) = False Then _
                fTYPEt = subReader("TYPE_S")
                '-----------------
            End If
            '-----------------
            subReader.Close()
            '------------------------------------------------------
            If fTYPEt <> "" Then
                ' Master rows of that TYPE_S, first with DAY_CLASS when given, then without it.
                tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_MST"
                tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
                tblStr &= " And TYPE_S='" & fTYPEt & "'"
                tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
                If fSAGYO_NAME = "" Then
                    tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                    '-----------------
                Else
                    tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                    '-----------------
                End If
                If fSAGYO_NAME2 = "" Then
                    tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                    '-----------------
                Else
                    tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                    '-----------------
                End If
                If fDAY_CLASS <> "" Then '★売上単価は業務区分を考慮あり
                    tblStr &= " And DAY_CLASS='" & fDAY_CLASS & "'"
                    '-----------------
                End If
                If wT <> "" Then
                    MsgBox(tblStr)
                End If
                subReader = Access_Execute_Sub(tblStr)
                '-----------------
                If subReader.Read Then
                    If IsDBNull(subReader(fGetCell)) = False Then
                        BW_Uri_TankaGET = subReader(fGetCell)
                        If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                            subReader.Close()
                            Exit Function
                        End If
                        '-----------------
                    End If
                End If
                ' Reader closed before the fallback query that drops DAY_CLASS.
                subReader.Close()
                '-----------------
                tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_MST"
                tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
                tblStr &= " And TYPE_S='" & fTYPEt & "'"
                tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
                If fSAGYO_NAME = "" Then
                    tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                    '-----------------
                Else
                    tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                    '-----------------
                End If
                If fSAGYO_NAME2 = "" Then
                    tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                    '-----------------
                Else
                    tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                    '-----------------
                End If
                If wT <> "" Then
                    MsgBox(tblStr)
                End If
                subReader = Access_Execute_Sub(tblStr)
                '-----------------
                If subReader.Read Then
                    If IsDBNull(subReader(fGetCell)) = False Then
                        BW_Uri_TankaGET = subReader(fGetCell)
                        If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                            subReader.Close()
                            Exit Function
                        End If
                        '-----------------
                    End If
                End If
                subReader.Close()

            End If

        End If
        '-----------------
        If fT_CODE <> "" Then
            '-----------------
            tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_USE"
            tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
            ' Same two J_SYOHIN_USE steps, now keyed by fT_CODE; reached when fG_CODE is empty or
            ' its steps found nothing usable.
            tblStr &= " And OYA_CODE='" & fT_CODE & "'"
            tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
            If fSAGYO_NAME = "" Then
                tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                '-----------------
            End If
            If fSAGYO_NAME2 = "" Then
                tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                '-----------------
            End If
            ' DAY_CLASS narrows only this first fT_CODE step, as for fG_CODE.
            If fDAY_CLASS <> "" Then
                tblStr &= " And DAY_CLASS='" & fDAY_CLASS & "'"
                '-----------------
            End If
            If wT <> "" Then
                MsgBox(tblStr)
            End If
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                If IsDBNull(subReader(fGetCell)) = False Then
                    BW_Uri_TankaGET = subReader(fGetCell)
                    If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                        subReader.Close()
                        Exit Function
                    End If
                    '-----------------
                End If
            End If
            subReader.Close()

            '------------------------------------
            tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_USE"
            tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
            tblStr &= " And OYA_CODE='" & fT_CODE & "'"
            tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
            If fSAGYO_NAME = "" Then
                tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                '-----------------
            End If
            If fSAGYO_NAME2 = "" Then
                tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                '-----------------
            End If
            If wT <> "" Then
                MsgBox(tblStr)
            End If
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                If IsDBNull(subReader(fGetCell)) = False Then
                    BW_Uri_TankaGET = subReader(fGetCell)
                    If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                        subReader.Close()
                        Exit Function
                    End If
                    '-----------------
                End If
            End If
            subReader.Close()

            '------------------------------------------------------
            Dim fTYPEk As String
            fTYPEk = ""
            ' TYPE_S from T_KAISYA, keyed by TORIHIKI_CODE, plays the part T_GENBA played for
            ' fG_CODE.
            tblStr = "SELECT TYPE_S FROM T_KAISYA"
            tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
            tblStr &= " And TORIHIKI_CODE='" & fT_CODE & "'"
            '-----------------
            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                '-----------------
                If IsDBNull(subReader("TYPE_S")) = False Then _
                fTYPEk = subReader("TYPE_S")
                '-----------------
            End If
            '-----------------
            subReader.Close()

            '------------------------------------------------------
            If fTYPEk <> "" Then
                ' Master rows of the T_KAISYA type, with and then without DAY_CLASS.
                tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_MST"
                tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
                tblStr &= " And TYPE_S='" & fTYPEk & "'"
                tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
                If fSAGYO_NAME = "" Then
                    tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                    '-----------------
                Else
                    tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                    '-----------------
                End If
                If fSAGYO_NAME2 = "" Then
                    tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                    '-----------------
                Else
                    tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                    '-----------------
                End If
                If fDAY_CLASS <> "" Then '★売上単価は業務区分を考慮あり
                    tblStr &= " And DAY_CLASS='" & fDAY_CLASS & "'"
                    '-----------------
                End If
                If wT <> "" Then
                    MsgBox(tblStr)
                End If
                subReader = Access_Execute_Sub(tblStr)
                '-----------------
                If subReader.Read Then
                    If IsDBNull(subReader(fGetCell)) = False Then
                        BW_Uri_TankaGET = subReader(fGetCell)
                        If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                            subReader.Close()
                            Exit Function
                        End If
                        '-----------------
                    End If
                End If
                subReader.Close()
                '-----------------
                tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_MST"
                tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
                tblStr &= " And TYPE_S='" & fTYPEk & "'"
                tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
                If fSAGYO_NAME = "" Then
                    tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                    '-----------------
                Else
                    tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                    '-----------------
                End If
                If fSAGYO_NAME2 = "" Then
                    tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                    '-----------------
                Else
                    tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                    '-----------------
                End If
                If wT <> "" Then
                    MsgBox(tblStr)
                End If
                subReader = Access_Execute_Sub(tblStr)
                '-----------------
                If subReader.Read Then
                    If IsDBNull(subReader(fGetCell)) = False Then
                        BW_Uri_TankaGET = subReader(fGetCell)
                        If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                            subReader.Close()
                            Exit Function
                        End If
                        '-----------------
                    End If
                End If
                subReader.Close()
            End If

        End If
        '--------------------------------------------------------
        tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_MST"
        ' Last resort, reached whatever codes were passed: the TYPE_S 'A' master rows, first with
        ' DAY_CLASS when given.
        tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
        tblStr &= " And TYPE_S='A'"
        tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
        If fSAGYO_NAME = "" Then
            tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
            '-----------------
        Else
            tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
            '-----------------
        End If
        ' The same empty-or-null rule for SAGYO_NAME2 applies in the master fallback.
        If fSAGYO_NAME2 = "" Then
            tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
            '-----------------
        Else
            tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
            '-----------------
        End If
        If fDAY_CLASS <> "" Then   '★売上単価は業務区分を考慮あり
            tblStr &= " And DAY_CLASS='" & fDAY_CLASS & "'"
            '-----------------
        End If
        If wT <> "" Then
            MsgBox(tblStr)
        End If
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        If subReader.Read Then
            If IsDBNull(subReader(fGetCell)) = False Then
                BW_Uri_TankaGET = subReader(fGetCell)
                If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                    subReader.Close()
                    Exit Function
                End If
                '-----------------
            End If
        End If
        subReader.Close()

        ' Final query drops DAY_CLASS; if it also finds nothing usable, the last value read or "0"
        ' is returned.
        tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_MST"
        tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
        tblStr &= " And TYPE_S='A'"
        tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
        If fSAGYO_NAME = "" Then
            tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
            '-----------------
        Else
            tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
            '-----------------
        End If
        If fSAGYO_NAME2 = "" Then
            tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
            '-----------------
        Else
            tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
            '-----------------
        End If
        If wT <> "" Then
            MsgBox(tblStr)
        End If
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        If subReader.Read Then
            If IsDBNull(subReader(fGetCell)) = False Then
                BW_Uri_TankaGET = subReader(fGetCell)
                If BW_Uri_TankaGET <> "" And BW_Uri_TankaGET <> "0" Then
                    subReader.Close()
                    Exit Function
                End If
                '-----------------
            End If
        End If
        subReader.Close()
    End Function
    '---------------------------------------------------------------------------------------
    Public Function BW_Kai_TankaGET(ByVal fGetCell As String, ByVal fOYA_CODE As String, ByVal fDAY_CLASS As String, ByVal fSYOHIN_NAME As String, ByVal fSAGYO_NAME As String, ByVal fSAGYO_NAME2 As String) As String
        '---------------------------------------------------------------------------------------
        Dim wT As String
        '-----------------
        BW_Kai_TankaGET = "0"
        ' Order: J_SYOHIN_USE for fOYA_CODE with, then without, DAY_CLASS; then TYPE_S 'A' master
        ' rows with, then without, DAY_CLASS. No T_GENBA or T_KAISYA type step exists here, and
        ' the first usable value (not null, "" or "0") wins.
        wT = ""
        '-----------------
        If fGetCell = "" Or fSYOHIN_NAME = "" Then Exit Function
        '-----------------
        If fOYA_CODE <> "" Then
            '-----------------
            tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_USE"
            tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
            tblStr &= " And OYA_CODE='" & fOYA_CODE & "'"
            ' Unlike BW_Uri_TankaGET, DAY_CLASS is added even when fDAY_CLASS is empty, so an
            ' empty argument matches only rows whose DAY_CLASS is ''.
            tblStr &= " And DAY_CLASS='" & fDAY_CLASS & "'"
            tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
            If fSAGYO_NAME = "" Then
                tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                '-----------------
            End If
            If fSAGYO_NAME2 = "" Then
                tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                '-----------------
            End If

            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                If IsDBNull(subReader(fGetCell)) = False Then
                    BW_Kai_TankaGET = subReader(fGetCell)
                    If BW_Kai_TankaGET <> "" And BW_Kai_TankaGET <> "0" Then
                        subReader.Close()
                        Exit Function
                    End If
                    '-----------------
                End If
            End If
            subReader.Close()

            '------------------------------------
            tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_USE"
            ' Second step drops DAY_CLASS for the same OYA_CODE.
            tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
            tblStr &= " And OYA_CODE='" & fOYA_CODE & "'"
            tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
            If fSAGYO_NAME = "" Then
                tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
                '-----------------
            End If
            If fSAGYO_NAME2 = "" Then
                tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
                '-----------------
            Else
                tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
                '-----------------
            End If

            subReader = Access_Execute_Sub(tblStr)
            '-----------------
            If subReader.Read Then
                If IsDBNull(subReader(fGetCell)) = False Then
                    BW_Kai_TankaGET = subReader(fGetCell)
                    If BW_Kai_TankaGET <> "" And BW_Kai_TankaGET <> "0" Then
                        subReader.Close()
                        Exit Function
                    End If
                    '-----------------
                End If
            End If
            subReader.Close()
        End If
        '-----------------
        tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_MST"
        ' Skipped steps or empty hits for fOYA_CODE fall through to the TYPE_S 'A' master rows.
        tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
        tblStr &= " And TYPE_S='A'"
        tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
        If fSAGYO_NAME = "" Then
            tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
            '-----------------
        Else
            tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
            '-----------------
        End If
        If fSAGYO_NAME2 = "" Then
            tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
            '-----------------
        Else
            tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
            '-----------------
        End If
        ' Appended unconditionally here as well, so an empty fDAY_CLASS matches only '' in this
        ' step.
        tblStr &= " And DAY_CLASS='" & fDAY_CLASS & "'"
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        If subReader.Read Then
            If IsDBNull(subReader(fGetCell)) = False Then
                BW_Kai_TankaGET = subReader(fGetCell)
                If BW_Kai_TankaGET <> "" And BW_Kai_TankaGET <> "0" Then
                    subReader.Close()
                    Exit Function
                End If
                '-----------------
            End If
        End If
        subReader.Close()
        '-----------------
        tblStr = "SELECT " & fGetCell & " FROM J_SYOHIN_MST"
        tblStr &= " WHERE History_Flg='0' And Division_Flg='0'"
        tblStr &= " And TYPE_S='A'"
        tblStr &= " And SYOHIN_NAME='" & fSYOHIN_NAME & "'"
        If fSAGYO_NAME = "" Then
            tblStr &= " And (SAGYO_NAME='' Or SAGYO_NAME Is Null)"
            '-----------------
        Else
            tblStr &= " And SAGYO_NAME='" & fSAGYO_NAME & "'"
            '-----------------
        End If
        If fSAGYO_NAME2 = "" Then
            tblStr &= " And (SAGYO_NAME2='' Or SAGYO_NAME2 Is Null)"
            '-----------------
        Else
            tblStr &= " And SAGYO_NAME2='" & fSAGYO_NAME2 & "'"
            '-----------------
        End If
        ' Last step without DAY_CLASS; nothing usable leaves the last value read or "0".
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        If subReader.Read Then
            If IsDBNull(subReader(fGetCell)) = False Then
                BW_Kai_TankaGET = subReader(fGetCell)
                If BW_Kai_TankaGET <> "" And BW_Kai_TankaGET <> "0" Then
                    subReader.Close()
                    Exit Function
                End If
                '-----------------
            End If
        End If
        subReader.Close()

    End Function
    '------------------------------------------------------------------------------
    Public Sub WIN_SAVE(ByVal fObj As Form)
        '------------------------------------------------------------------------------
        tblStr = "DELETE FROM WIN_SET WHERE WIN_NAME='" & fObj.Name & "'"
        ' Delete then insert keeps a single WIN_SET row per form Name.
        Access_Execute(tblStr)

        tblStr = "INSERT INTO WIN_SET ("
        tblStr &= "WIN_NAME,"
        tblStr &= "size_x,"
        tblStr &= "size_y,"
        tblStr &= "loc_x,"
        tblStr &= "loc_y"
        tblStr &= ") VALUES ("
        tblStr &= "'" & fObj.Name & "',"
        ' Width, height, x and y are stored as quoted pixel values from the form's current bounds.
        tblStr &= "'" & fObj.Size.Width & "',"
        tblStr &= "'" & fObj.Size.Height & "',"
        tblStr &= "'" & fObj.Location.X & "',"
        tblStr &= "'" & fObj.Location.Y & "'"
        tblStr &= ")"
        Access_Execute(tblStr)
        ' The delete and the insert go through the main transaction and are committed together
        ' here.
        Access_Commit()
    End Sub
    '------------------------------------------------------------------------------
    Public Sub WIN_LOAD(ByVal fObj As Form)
        '------------------------------------------------------------------------------
        Dim loc_x As Integer
        Dim loc_y As Integer
        Dim size_x As Integer
        Dim size_y As Integer
        '-----------------
        tblStr = "SELECT * FROM WIN_SET WHERE WIN_NAME='" & fObj.Name & "'"
        ' With no saved row for this form Name the form keeps its current bounds.
        subReader = Access_Execute_Sub(tblStr)
        '-----------------
        If subReader.Read Then

            ' A null column here raises an error on conversion to Integer, so a saved row needs
            ' all four values.
            size_x = subReader("size_x")
            size_y = subReader("size_y")
            loc_x = subReader("loc_x")
            loc_y = subReader("loc_y")

            ' A saved dimension below 100 pixels falls back to 600 wide or 500 high.
            If size_x < 100 Then size_x = 600
            If size_y < 100 Then size_y = 500

            ' Form_Main is fitted to the working area of the screen at the origin, a form with a
            ' Parent is fitted inside it, and any other form takes the saved values unchanged.
            If fObj.Name = "Form_Main" Then
                '-----------------
                Dim area As Rectangle = Screen.GetWorkingArea(Rectangle.Empty)
                ' Wider than the area: shrink to the area width at x 0, so a saved width of 2000
                ' on a 1920-pixel area becomes 1920; otherwise only a negative x is moved to 0.
                If size_x > area.Width Then
                    size_x = area.Width
                    loc_x = 0
                ElseIf loc_x < 0 Then
                    loc_x = 0
                Else
                End If

                ' Height is also pulled back so the bottom edge stays inside: y 700 with height
                ' 500 on a 1040-pixel area becomes y 540.
                If size_y > area.Height Then
                    size_y = area.Height
                    loc_y = 0
                ElseIf loc_y < 0 Then
                    loc_y = 0
                ElseIf loc_y + size_y > area.Height Then
                    loc_y = area.Height - size_y
                Else
                End If
                '-----------------
            ElseIf fObj.Parent IsNot Nothing Then
                ' Inside a parent the size is kept and the form shifted left to fit; a form wider
                ' than the parent is pinned to x 0.
                If size_x > fObj.Parent.Width Then
                    loc_x = 0
                ElseIf size_x + loc_x > fObj.Parent.Width Then
                    loc_x = fObj.Parent.Width - size_x
                End If

                ' Vertically the same: shifted up to fit, or pinned to y 0 when taller than the
                ' parent.
                If size_y > fObj.Parent.Height Then
                    loc_y = 0
                ElseIf size_y + loc_y > fObj.Parent.Height Then
                    loc_y = fObj.Parent.Height - size_y
                End If
                '-----------------
            End If
            ' Location is set before Size.
            fObj.Location = New System.Drawing.Size(loc_x, loc_y)
            fObj.Size = New System.Drawing.Size(size_x, size_y)
            '-----------------
        End If
        subReader.Close()
        '-----------------

    End Sub
    '------------------------------------------------------------------------------
    Public Sub Car_Yotei_Make(ByVal sDate As String, ByVal eDate As String)
        '------------------------------------------------------------------------------
        Dim wCAR_CODE(100) As String
        '-----------------
        tblStr = BW_DaySel_PuruS_ListGET()                                          '当日・前日・翌日　群読込
        ' Day classes from BW_DaySel_PuruS_ListGET; the trailing empty entry left by the split is
        ' skipped inside the loop.
        Dim fDay_CL() As String = Split(tblStr, vbCrLf)
        '-----------------
        Dim fCary() As String
        tblStr = "SELECT DISTINCT CAR_CODE, CAR_TYPE,CAR_NAME,CAR_NO FROM J_CAR WHERE History_Flg='0' And Division_Flg='0' Order By CAR_CODE ASC"
        ' Each car comes back as one line CAR_CODE]CAR_TYPE]CAR_NAME]CAR_NO from BW_SQL_TextGET2.
        tblStr = BW_SQL_TextGET2(tblStr)
        fCary = Split(tblStr, vbCrLf)
        ' Resized to one slot per split entry, the trailing empty one included.
        ReDim wCAR_CODE(fCary.Length - 1)
        '-----------------
        For ii As Integer = 0 To fCary.Length - 1
            ' The first seven characters are taken as CAR_CODE, so codes are expected to be
            ' exactly seven characters long.
            wCAR_CODE(ii) = Mid(fCary(ii), 1, 7)
            ' Quotes are doubled, then each ] becomes ',' so the row fits between the INSERT's
            ' outer quotes: C000001]V]N]1 turns into C000001','V','N','1, and the VALUES list
            ' reads 'C000001','V','N','1'.
            fCary(ii) = Replace(Replace(fCary(ii), "'", "''"), "]", "','")
        Next
        '-----------------
        Dim tMSG As String = ""
        Dim OneadyHit As Integer = 0
        Dim AddHit As Integer = 0
        Dim sCD As String
        '-----------------
        Do While Mid(DateAdd("d", AddHit, CDate(sDate)), 1, 10) <= eDate
            ' AddHit counts days from sDate; the loop condition compares the date text with eDate
            ' as strings, which orders correctly only for zero-padded year-first text such as
            ' yyyy/MM/dd.
            sCD = Mid(DateAdd("d", AddHit, CDate(sDate)), 1, 10)
            For ii As Integer = 0 To fCary.Length - 1
                For i As Integer = 0 To fDay_CL.Length - 1
                    If fCary(ii) <> "" And fDay_CL(i) <> "" Then
                        tblStr = "SELECT COUNT(*) From J_CAR_YOTEI WHERE History_Flg='0' And Division_Flg='0'"
                        tblStr &= " And CAR_CODE='" & wCAR_CODE(ii) & "'"
                        tblStr &= " And SY_DAY_CLASS='" & fDay_CL(i) & "'"
                        tblStr &= " And SET_DAY='" & sCD & "'"
                        ' The existence count runs on the second connection while the INSERT goes
                        ' through the main one; nothing is committed until the whole range is
                        ' done.
                        subReader = Access_Execute_Sub(tblStr)
                        '-----------------
                        subReader.Read()
                        '-----------------
                        If subReader(0) = 0 Then
                            '-----------------
                            tblStr = "INSERT INTO J_CAR_YOTEI ("
                            tblStr &= "HISTORY_FLG,"
                            tblStr &= "DIVISION_FLG,"
                            tblStr &= "ENTRY_DAY,"
                            tblStr &= "SY_DAY_CLASS,"
                            tblStr &= "SET_DAY,"
                            tblStr &= "CAR_CODE,"
                            tblStr &= "CAR_TYPE,"
                            tblStr &= "CAR_NAME,"
                            tblStr &= "CAR_NO,"
                            tblStr &= "SY_YOTEI_FLG1"
                            tblStr &= ") VALUES ("
                            tblStr &= "'0',"
                            tblStr &= "'0',"
                            tblStr &= "#" & Now & "#,"
                            tblStr &= "'" & fDay_CL(i) & "',"
                            tblStr &= "'" & sCD & "',"
                            tblStr &= "'" & fCary(ii) & "',"
                            tblStr &= "True"
                            tblStr &= ")"
                            ' One row per car, day class and day that had no current row;
                            ' SY_YOTEI_FLG1 starts as True.
                            Access_Execute(tblStr)
                            OneadyHit += 1
                            '-----------------
                        End If
                        subReader.Close()
                    End If
                Next
            Next
            AddHit += 1
        Loop
        ' A single commit for the whole date range.
        Access_Commit()
        '-----------------
        If OneadyHit Then
        End If
        '-----------------
    End Sub
    '------------------------------------------------------------------------------
    Public Sub SYAIN_Yotei_Make(ByVal sDate As String, ByVal eDate As String)
        '------------------------------------------------------------------------------
        Dim wSYAIN_CODE(100) As String
        '-----------------
        tblStr = BW_DaySel_PuruS_ListGET()                                          '当日・前日・翌日　群読込
        ' Same day-class list and trailing-entry handling as Car_Yotei_Make.
        Dim fDay_CL() As String = Split(tblStr, vbCrLf)
        '-----------------
        Dim fSyain() As String
        tblStr = "SELECT DISTINCT SYAIN_CODE, SYAIN_NAME, SYAIN_FURI FROM J_SYAIN WHERE History_Flg='0' And Division_Flg='0' Order By SYAIN_CODE ASC"
        tblStr = BW_SQL_TextGET2(tblStr)
        fSyain = Split(tblStr, vbCrLf)
        ReDim wSYAIN_CODE(fSyain.Length - 1)
        '-----------------
        For ii As Integer = 0 To fSyain.Length - 1
            ' The first seven characters are taken as SYAIN_CODE, as for cars.
            wSYAIN_CODE(ii) = Mid(fSyain(ii), 1, 7)
            ' Turning ] into ',' spreads each row over SYAIN_CODE, SYAIN_NAME and SYAIN_FURI in
            ' the INSERT.
            fSyain(ii) = Replace(fSyain(ii), "]", "','")
        Next
        '-----------------
        Dim tMSG As String = ""
        Dim OneadyHit As Integer = 0
        Dim AddHit As Integer = 0
        Dim sCD As String
        '-----------------
        Do While Mid(DateAdd("d", AddHit, CDate(sDate)), 1, 10) <= eDate
            sCD = Mid(DateAdd("d", AddHit, CDate(sDate)), 1, 10)
            For ii As Integer = 0 To fSyain.Length - 1
                For i As Integer = 0 To fDay_CL.Length - 1
                    If fSyain(ii) <> "" And fDay_CL(i) <> "" Then
                        tblStr = "SELECT COUNT(*) From J_SYAIN_YOTEI WHERE History_Flg='0' And Division_Flg='0'"
                        tblStr &= " And SYAIN_CODE='" & wSYAIN_CODE(ii) & "'"
                        tblStr &= " And SY_DAY_CLASS='" & fDay_CL(i) & "'"
                        tblStr &= " And SET_DAY='" & sCD & "'"
                        subReader = Access_Execute_Sub(tblStr)
                        '-----------------
                        subReader.Read()
                        '-----------------
                        If subReader(0) = 0 Then
                            '-----------------
                            tblStr = "INSERT INTO J_SYAIN_YOTEI ("
                            tblStr &= "HISTORY_FLG,"
                            tblStr &= "DIVISION_FLG,"
                            tblStr &= "ENTRY_DAY,"
                            tblStr &= "SY_DAY_CLASS,"
                            tblStr &= "SET_DAY,"
                            tblStr &= "SYAIN_CODE,"
                            tblStr &= "SYAIN_NAME,"
                            tblStr &= "SYAIN_FURI,"
                            tblStr &= "SY_YOTEI_FLG1"
                            tblStr &= ") VALUES ("
                            tblStr &= "'0',"
                            tblStr &= "'0',"
                            tblStr &= "#" & Now & "#,"
                            tblStr &= "'" & fDay_CL(i) & "',"
                            tblStr &= "'" & sCD & "',"
                            ' The prepared row supplies the last three column values at once.
                            tblStr &= "'" & fSyain(ii) & "',"
                            tblStr &= "True"
                            tblStr &= ")"
                            Access_Execute(tblStr)
                            OneadyHit += 1
                            '-----------------
                        End If
                        subReader.Close()
                        '-----------------
                    End If
                Next
            Next
            AddHit += 1
        Loop
        ' Commits all inserted rows for the range at once.
        Access_Commit()
        '-----------------
        If OneadyHit Then
        End If
        '-----------------
    End Sub
    '------------------------------------------------------------------------------
    Public Sub BIHIN_Yotei_Make(ByVal sDate As String, ByVal eDate As String)
        '------------------------------------------------------------------------------
        Dim wBIHIN_CODE(100) As String
        '-----------------
        tblStr = BW_DaySel_PuruS_ListGET()                                          '当日・前日・翌日　群読込
        Dim fDay_CL() As String = Split(tblStr, vbCrLf)
        '-----------------
        Dim fBihin() As String
        ' Only items of BIHIN_TYPE 移動品 are used, and the inserted rows carry the same type.
        tblStr = "SELECT DISTINCT BIHIN_CODE, BIHIN_NAME, BIHIN_NO FROM J_BIHIN WHERE History_Flg='0' And Division_Flg='0' And BIHIN_TYPE='移動品' Order By BIHIN_CODE ASC"
        '-----------------
        tblStr = BW_SQL_TextGET2(tblStr)
        fBihin = Split(tblStr, vbCrLf)
        '-----------------
        For ii As Integer = 0 To fBihin.Length - 1
            ' The first seven characters are taken as BIHIN_CODE; ] becomes ',' for BIHIN_CODE,
            ' BIHIN_NAME and BIHIN_NO.
            wBIHIN_CODE(ii) = Mid(fBihin(ii), 1, 7)
            fBihin(ii) = Replace(fBihin(ii), "]", "','")
        Next
        '-----------------
        Dim tMSG As String = ""
        Dim OneadyHit As Integer = 0
        Dim AddHit As Integer = 0
        Dim sCD As String
        '-----------------
        Do While Mid(DateAdd("d", AddHit, CDate(sDate)), 1, 10) <= eDate
            sCD = Mid(DateAdd("d", AddHit, CDate(sDate)), 1, 10)
            For ii As Integer = 0 To fBihin.Length - 1
                For i As Integer = 0 To fDay_CL.Length - 1
                    If fBihin(ii) <> "" And fDay_CL(i) <> "" Then
                        ' The existence check here uses the DAY_CLASS column of J_BIHIN_MOVE
                        ' rather than SY_DAY_CLASS.
                        tblStr = "SELECT COUNT(*) From J_BIHIN_MOVE WHERE History_Flg='0' And Division_Flg='0'"
                        tblStr &= " And BIHIN_CODE='" & wBIHIN_CODE(ii) & "'"
                        tblStr &= " And DAY_CLASS='" & fDay_CL(i) & "'"
                        tblStr &= " And SET_DAY='" & sCD & "'"
                        subReader = Access_Execute_Sub(tblStr)
                        '-----------------
                        subReader.Read()
                        '-----------------
                        If subReader(0) = 0 Then
                            '-----------------
                            tblStr = "INSERT INTO J_BIHIN_MOVE ("
                            tblStr &= "HISTORY_FLG,"
                            tblStr &= "DIVISION_FLG,"
                            tblStr &= "BIHIN_TYPE,"
                            tblStr &= "ENTRY_DAY,"
                            tblStr &= "DAY_CLASS,"
                            tblStr &= "SET_DAY,"
                            tblStr &= "BIHIN_CODE,"
                            tblStr &= "BIHIN_NAME,"
                            tblStr &= "BIHIN_NO"
                            tblStr &= ") VALUES ("
                            tblStr &= "'0',"
                            tblStr &= "'0',"
                            tblStr &= "'移動品',"
                            tblStr &= "#" & Now & "#,"
                            tblStr &= "'" & fDay_CL(i) & "',"
                            tblStr &= "'" & sCD & "',"
                            ' The prepared row fills BIHIN_CODE, BIHIN_NAME and BIHIN_NO.
                            tblStr &= "'" & fBihin(ii) & "'"
                            tblStr &= ")"
                            Access_Execute(tblStr)
                            OneadyHit += 1
                            '-----------------
                        End If
                        subReader.Close()
                        '-----------------
                    End If
                Next
            Next
            AddHit += 1
        Loop
        ' One commit for all inserted rows.
        Access_Commit()
        '-----------------
        If OneadyHit Then
        End If
        '-----------------
    End Sub
    '---------------------------------------------------------------------------------------


    '--------------------------------------------
    Public Function Csv_Field(ByVal Value As Object) As String
        '--------------------------------------------
        ' A value holding a comma, a quote or a line break is written in quotes, its quotes doubled.
        Dim s As String = "" & Value
        ' Example: a,"b" becomes "a,""b"""; a value without those characters passes through, and
        ' Nothing becomes "" through the concatenation above.
        If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            s = """" & s.Replace("""", """""") & """"
        End If
        Return s
    End Function

End Module
