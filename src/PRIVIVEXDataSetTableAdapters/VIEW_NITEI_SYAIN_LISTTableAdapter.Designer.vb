Option Strict Off
Option Explicit On

Namespace PRIVIVEXDataSetTableAdapters
    
    Partial Public Class VIEW_NITEI_SYAIN_LISTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "VIEW_NITEI_SYAIN_LIST"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("JISYA_CODE", "JISYA_CODE")
            tableMapping.ColumnMappings.Add("SYAIN_CODE", "SYAIN_CODE")
            tableMapping.ColumnMappings.Add("S_YOTEI_CODE", "S_YOTEI_CODE")
            tableMapping.ColumnMappings.Add("HISTORY_FLG", "HISTORY_FLG")
            tableMapping.ColumnMappings.Add("DIVISION_FLG", "DIVISION_FLG")
            tableMapping.ColumnMappings.Add("SYAIN_NAME", "SYAIN_NAME")
            tableMapping.ColumnMappings.Add("SYAIN_FURI", "SYAIN_FURI")
            tableMapping.ColumnMappings.Add("ENTRY_DAY", "ENTRY_DAY")
            tableMapping.ColumnMappings.Add("CHANGE_DAY", "CHANGE_DAY")
            tableMapping.ColumnMappings.Add("SET_DAY", "SET_DAY")
            tableMapping.ColumnMappings.Add("SY_YOUBI", "SY_YOUBI")
            tableMapping.ColumnMappings.Add("SY_DAY_CLASS", "SY_DAY_CLASS")
            tableMapping.ColumnMappings.Add("SY_YOTEI_FLG1", "SY_YOTEI_FLG1")
            tableMapping.ColumnMappings.Add("SY_YOTEI_FLG2", "SY_YOTEI_FLG2")
            tableMapping.ColumnMappings.Add("SY_DAY_BIKOU", "SY_DAY_BIKOU")
            tableMapping.ColumnMappings.Add("NITEI_CODE", "NITEI_CODE")
            tableMapping.ColumnMappings.Add("N_TIME_START", "N_TIME_START")
            tableMapping.ColumnMappings.Add("N_TIME_END", "N_TIME_END")
            tableMapping.ColumnMappings.Add("N_TORIHIKI_CODE", "N_TORIHIKI_CODE")
            tableMapping.ColumnMappings.Add("N_GENBA_CODE", "N_GENBA_CODE")
            tableMapping.ColumnMappings.Add("SYAIN_END_FLG", "SYAIN_END_FLG")
            tableMapping.ColumnMappings.Add("SYAIN_SHIME_FLG", "SYAIN_SHIME_FLG")
            tableMapping.ColumnMappings.Add("JITU_TIME_START", "JITU_TIME_START")
            tableMapping.ColumnMappings.Add("JITU_TIME_END", "JITU_TIME_END")
            tableMapping.ColumnMappings.Add("CHIKOKU_TIME", "CHIKOKU_TIME")
            tableMapping.ColumnMappings.Add("ZANGYO_TIME", "ZANGYO_TIME")
            tableMapping.ColumnMappings.Add("TORIHIKI_NAME", "TORIHIKI_NAME")
            tableMapping.ColumnMappings.Add("GENBA_NAME", "GENBA_NAME")
            tableMapping.ColumnMappings.Add("JITU_TIME_KYUKEI", "JITU_TIME_KYUKEI")
            tableMapping.ColumnMappings.Add("SA_SYOHIN_NAME", "SA_SYOHIN_NAME")
            tableMapping.ColumnMappings.Add("SA_SAGYO_NAME", "SA_SAGYO_NAME")
            tableMapping.ColumnMappings.Add("SA_MONEY_KAI", "SA_MONEY_KAI")
            tableMapping.ColumnMappings.Add("SA_MONEY_URI", "SA_MONEY_URI")
            tableMapping.ColumnMappings.Add("SA_MONEY_KAI_Zan", "SA_MONEY_KAI_Zan")
            tableMapping.ColumnMappings.Add("SA_MONEY_URI_Zan", "SA_MONEY_URI_Zan")
            tableMapping.ColumnMappings.Add("SA_MONEY_KAI_Cikoku", "SA_MONEY_KAI_Cikoku")
            tableMapping.ColumnMappings.Add("SA_MONEY_URI_Cikoku", "SA_MONEY_URI_Cikoku")
            tableMapping.ColumnMappings.Add("SA_JITU_KAI", "SA_JITU_KAI")
            tableMapping.ColumnMappings.Add("SA_JITU_URI", "SA_JITU_URI")
            tableMapping.ColumnMappings.Add("SA_JITU_KAI_Zan", "SA_JITU_KAI_Zan")
            tableMapping.ColumnMappings.Add("SA_JITU_URI_Zan", "SA_JITU_URI_Zan")
            tableMapping.ColumnMappings.Add("SA_JITU_KAI_Cikoku", "SA_JITU_KAI_Cikoku")
            tableMapping.ColumnMappings.Add("SA_JITU_URI_Cikoku", "SA_JITU_URI_Cikoku")
            tableMapping.ColumnMappings.Add("SA_JITU__Add_NAME", "SA_JITU__Add_NAME")
            tableMapping.ColumnMappings.Add("SA_JITU_KAI_Add", "SA_JITU_KAI_Add")
            tableMapping.ColumnMappings.Add("SA_JITU_URI_Add", "SA_JITU_URI_Add")
            tableMapping.ColumnMappings.Add("END_STATE", "END_STATE")
            tableMapping.ColumnMappings.Add("SA_SAGYO_NAME2", "SA_SAGYO_NAME2")
            tableMapping.ColumnMappings.Add("OYA", "OYA")
            tableMapping.ColumnMappings.Add("SA_SeikyuV_FLG", "SA_SeikyuV_FLG")
            tableMapping.ColumnMappings.Add("SA_MEISAI_FLG", "SA_MEISAI_FLG")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.PRIVIVEX.My.MySettings.Default.PRIVIVEXConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, JISYA_CODE, SYAIN_CODE, S_YOTEI_CODE, HISTORY_FLG, DIVISION_FLG, SYAI" & _
                "N_NAME, SYAIN_FURI, ENTRY_DAY, CHANGE_DAY, SET_DAY, SY_YOUBI, SY_DAY_CLASS, SY_Y" & _
                "OTEI_FLG1, SY_YOTEI_FLG2, SY_DAY_BIKOU, NITEI_CODE, N_TIME_START, N_TIME_END, N_" & _
                "TORIHIKI_CODE, N_GENBA_CODE, SYAIN_END_FLG, SYAIN_SHIME_FLG, JITU_TIME_START, JI" & _
                "TU_TIME_END, CHIKOKU_TIME, ZANGYO_TIME, TORIHIKI_NAME, GENBA_NAME, JITU_TIME_KYU" & _
                "KEI, SA_SYOHIN_NAME, SA_SAGYO_NAME, SA_MONEY_KAI, SA_MONEY_URI, SA_MONEY_KAI_Zan" & _
                ", SA_MONEY_URI_Zan, SA_MONEY_KAI_Cikoku, SA_MONEY_URI_Cikoku, SA_JITU_KAI, SA_JI" & _
                "TU_URI, SA_JITU_KAI_Zan, SA_JITU_URI_Zan, SA_JITU_KAI_Cikoku, SA_JITU_URI_Cikoku" & _
                ", SA_JITU__Add_NAME, SA_JITU_KAI_Add, SA_JITU_URI_Add, END_STATE, SA_SAGYO_NAME2" & _
                ", OYA, SA_SeikyuV_FLG, SA_MEISAI_FLG FROM VIEW_NITEI_SYAIN_LIST WHERE (SET_DAY >" & _
                "= ?) AND (SET_DAY <= ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SET_DAY", Global.System.Data.OleDb.OleDbType.VarWChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SET_DAY", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SET_DAY1", Global.System.Data.OleDb.OleDbType.VarWChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SET_DAY", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ID, JISYA_CODE, SYAIN_CODE, S_YOTEI_CODE, HISTORY_FLG, DIVISION_FLG, SYAI" & _
                "N_NAME, SYAIN_FURI, ENTRY_DAY, CHANGE_DAY, SET_DAY, SY_YOUBI, SY_DAY_CLASS, SY_Y" & _
                "OTEI_FLG1, SY_YOTEI_FLG2, SY_DAY_BIKOU, NITEI_CODE, N_TIME_START, N_TIME_END, N_" & _
                "TORIHIKI_CODE, N_GENBA_CODE, SYAIN_END_FLG, SYAIN_SHIME_FLG, JITU_TIME_START, JI" & _
                "TU_TIME_END, CHIKOKU_TIME, ZANGYO_TIME, TORIHIKI_NAME, GENBA_NAME, JITU_TIME_KYU" & _
                "KEI, SA_SYOHIN_NAME, SA_SAGYO_NAME, SA_MONEY_KAI, SA_MONEY_URI, SA_MONEY_KAI_Zan" & _
                ", SA_MONEY_URI_Zan, SA_MONEY_KAI_Cikoku, SA_MONEY_URI_Cikoku, SA_JITU_KAI, SA_JI" & _
                "TU_URI, SA_JITU_KAI_Zan, SA_JITU_URI_Zan, SA_JITU_KAI_Cikoku, SA_JITU_URI_Cikoku" & _
                ", SA_JITU__Add_NAME, SA_JITU_KAI_Add, SA_JITU_URI_Add, END_STATE, SA_SAGYO_NAME2" & _
                ", OYA, SA_SeikyuV_FLG, SA_MEISAI_FLG FROM VIEW_NITEI_SYAIN_LIST WHERE (SYAIN_COD" & _
                "E = ?) AND (SET_DAY >= ?) AND (SET_DAY < ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SYAIN_CODE", Global.System.Data.OleDb.OleDbType.VarWChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SYAIN_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SET_DAY", Global.System.Data.OleDb.OleDbType.VarWChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SET_DAY", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SET_DAY1", Global.System.Data.OleDb.OleDbType.VarWChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SET_DAY", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDayDay(ByVal dataTable As PRIVIVEXDataSet.VIEW_NITEI_SYAIN_LISTDataTable, ByVal SET_DAY As String, ByVal SET_DAY1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (SET_DAY Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SET_DAY,String)
            End If
            If (SET_DAY1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(SET_DAY1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_sCodeDayDay(ByVal dataTable As PRIVIVEXDataSet.VIEW_NITEI_SYAIN_LISTDataTable, ByVal SYAIN_CODE As String, ByVal SET_DAY As String, ByVal SET_DAY1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (SYAIN_CODE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SYAIN_CODE,String)
            End If
            If (SET_DAY Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(SET_DAY,String)
            End If
            If (SET_DAY1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(SET_DAY1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
