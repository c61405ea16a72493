Option Strict Off
Option Explicit On

Namespace PRIVIVEXDataSetTableAdapters
    
    Partial Public Class J_SYAINTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.PRIVIVEX.My.MySettings.Default.PRIVIVEXConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, JISYA_CODE, SYAIN_CODE, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_" & _
                "DAY, SYAIN_NAME, SYAIN_FURI, KEISYOU, SYAIN_YUBIN, SYAIN_JYUSYO1, SYAIN_JYUSYO2" & _
                ", SYAIN_JYUSYO_FURI, SYAIN_KEITAI, SYAIN_TEL, SYAIN_FAX, SYAIN_BIRTH_DAY, SYAIN" & _
                "_NYUSYA_KUBUN, SYAIN_KIKAN_START, SYAIN_KIKAN_END, SYU_KANOU_DAY, SYAIN_STATUS," & _
                " SYAIN_HONSEKI, SYAIN_GAKUREKI, SYAIN_SYOKUREKI, SYAIN_BIKOU, SINCYOU, TAIJYU, A" & _
                "TU_LOW, ATU_TOP, PH, AB, EYE_R, EYE_L, SYAIN_OYA_NAME, SYAIN_OYA_FURI, SYAIN_OYA" & _
                "_KEITAI, SYAIN_OYA_TEL, SYAIN_OYA_YUBIN, SYAIN_OYA_JYUSYO1, SYAIN_OYA_JYUSYO2, S" & _
                "YAIN_OYA_JYUSYO_FURI, SYAIN_KINKYU_NAME, SYAIN_KINKYU_FURI, SYAIN_KINKYU_KEITAI" & _
                ", SYAIN_KINKYU_TEL, SYAIN_KINKYU_KANKEI, SYAIN_KEITAI_MAIL, SYAIN_MAIL, SYAIN_GA" & _
                "KUREKI_KUBUN, SYAIN_MOYORI_LINE, SYAIN_MOYORI_TIME, SYAIN_TUKIN_MIN, SYAIN_TUKIN" & _
                "_TIME, SYAIN_MOYORI_EKI, SYAIN_ZAHYOU, SYAIN_PHOTO FROM J_SYAIN"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Overloads Function Fill(ByVal dataTable As PRIVIVEXDataSet.J_SYAINDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Overloads Function GetData() As PRIVIVEXDataSet.J_SYAINDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PRIVIVEXDataSet.J_SYAINDataTable = New PRIVIVEXDataSet.J_SYAINDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataTable As PRIVIVEXDataSet.J_SYAINDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataSet As PRIVIVEXDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "J_SYAIN")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
