Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BPS_USERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REV() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.REVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'REV' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.REVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRYDAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.ENTRYDAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'ENTRYDAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.ENTRYDAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WRITE_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.WRITE_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'WRITE_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.WRITE_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.KAISYA_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'KAISYA_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.KAISYA_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYS_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.SYS_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'SYS_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.SYS_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_RANK() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.USER_RANKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'USER_RANK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.USER_RANKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUNTRY() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.CUNTRYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'CUNTRY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.CUNTRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.USER_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'USER_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.USER_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.PASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'PASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.PASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.USR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'USR_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.USR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MIYOJI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.MIYOJIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'MIYOJI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.MIYOJIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MIYOJI_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.MIYOJI_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'MIYOJI_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.MIYOJI_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAMAE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.NAMAEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'NAMAE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.NAMAEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAMAE_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.NAMAE_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'NAMAE_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.NAMAE_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.FIRST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'FIRST_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.FIRST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SECAND_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.SECAND_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'SECAND_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.SECAND_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.KOMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'KOMENTO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.KOMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAIL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.MAIL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'MAIL1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.MAIL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAIL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.MAIL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'MAIL2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.MAIL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.URL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'URL1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.URL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.URL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'URL2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.URL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.TEL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'TEL1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.TEL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL1_NAISEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.TEL1_NAISENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'TEL1_NAISEN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.TEL1_NAISENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.TEL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'TEL2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.TEL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL2_NAISEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.TEL2_NAISENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'TEL2_NAISEN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.TEL2_NAISENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.TEL_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'TEL_KEITAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.TEL_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL_KEITAI_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.TEL_KEITAI_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'TEL_KEITAI_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.TEL_KEITAI_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'FAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YUBIN1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.YUBIN1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'YUBIN1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.YUBIN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JYUSYO1_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.JYUSYO1_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'JYUSYO1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.JYUSYO1_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JYUSYO1_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.JYUSYO1_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'JYUSYO1_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.JYUSYO1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JYUSYO1_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.JYUSYO1_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'JYUSYO1_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.JYUSYO1_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YUBIN2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.YUBIN2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'YUBIN2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.YUBIN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JYUSYO2_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.JYUSYO2_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'JYUSYO2_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.JYUSYO2_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JYUSYO2_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.JYUSYO2_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'JYUSYO2_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.JYUSYO2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JYUSYO2_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.JYUSYO2_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'JYUSYO2_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.JYUSYO2_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KANRI_FLG1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.KANRI_FLG1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'KANRI_FLG1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.KANRI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KANRI_FLG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.KANRI_FLG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'KANRI_FLG2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.KANRI_FLG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KANRI_FLG3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.KANRI_FLG3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'KANRI_FLG3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.KANRI_FLG3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KANRI_FLG4() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.KANRI_FLG4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'KANRI_FLG4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.KANRI_FLG4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KANRI_FLG5() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.KANRI_FLG5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'KANRI_FLG5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.KANRI_FLG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_KYOTEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.USER_KYOTENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'USER_KYOTEN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.USER_KYOTENColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
