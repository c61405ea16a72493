Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_GENBA_YOTEI_SDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PRIVIVEXDataSet = New PRIVIVEXDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T_GENBA_YOTEI_SDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_KAISYADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJISYA_CODE As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_CODE As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_NAME As Global.System.Data.DataColumn
        
        Private columnTORIHIKI_NAME_S As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRY_DAY As Global.System.Data.DataColumn
        
        Private columnCHANGE_DAY As Global.System.Data.DataColumn
        
        Private columnHONTEN_FLG As Global.System.Data.DataColumn
        
        Private columnHONTEN_CODE As Global.System.Data.DataColumn
        
        Private columnHONTEN_NAME As Global.System.Data.DataColumn
        
        Private columnHONTEN_FURI As Global.System.Data.DataColumn
        
        Private columnHONTEN_PFLG As Global.System.Data.DataColumn
        
        Private columnSHITEN_FLG As Global.System.Data.DataColumn
        
        Private columnSHITEN_CODE As Global.System.Data.DataColumn
        
        Private columnSHITEN_NAME As Global.System.Data.DataColumn
        
        Private columnSHITEN_FURI As Global.System.Data.DataColumn
        
        Private columnSHITEN_PFLG As Global.System.Data.DataColumn
        
        Private columnBUSYO1 As Global.System.Data.DataColumn
        
        Private columnBUSYO1_PFLG As Global.System.Data.DataColumn
        
        Private columnBUSYO2 As Global.System.Data.DataColumn
        
        Private columnBUSYO2_PFLG As Global.System.Data.DataColumn
        
        Private columnSEIKYU_DAY As Global.System.Data.DataColumn
        
        Private columnNYUKIN_DAY As Global.System.Data.DataColumn
        
        Private columnKAISYA_YUBIN As Global.System.Data.DataColumn
        
        Private columnKAISYA_JYUSYO1 As Global.System.Data.DataColumn
        
        Private columnKAISYA_JYUSYO2 As Global.System.Data.DataColumn
        
        Private columnKAISYA_TEL1 As Global.System.Data.DataColumn
        
        Private columnKAISYA_TEL2 As Global.System.Data.DataColumn
        
        Private columnKAISYA_FAX As Global.System.Data.DataColumn
        
        Private columnKAISYA_KEITAI As Global.System.Data.DataColumn
        
        Private columnKAISYA_MAIL As Global.System.Data.DataColumn
        
        Private columnKAISYA_URL As Global.System.Data.DataColumn
        
        Private columnKAISYA_MEMO1 As Global.System.Data.DataColumn
        
        Private columnKAISYA_MEMO2 As Global.System.Data.DataColumn
        
        Private columnKAISYA_BIKOU As Global.System.Data.DataColumn
        
        Private columnTK_TANTOU_YAKU As Global.System.Data.DataColumn
        
        Private columnTK_TANTOU_NAME As Global.System.Data.DataColumn
        
        Private columnTK_TANTOU_FURI As Global.System.Data.DataColumn
        
        Private columnTK_TANTOU_TEL As Global.System.Data.DataColumn
        
        Private columnTK_TANTOU_KEITAI As Global.System.Data.DataColumn
        
        Private columnTK_TANTOU_MAIL As Global.System.Data.DataColumn
        
        Private columnKEISYOU As Global.System.Data.DataColumn
        
        Private columnSHIME_Gyoumu_1 As Global.System.Data.DataColumn
        
        Private columnSHIME_Seikyu_1 As Global.System.Data.DataColumn
        
        Private columnSHIME_Nyukin_1 As Global.System.Data.DataColumn
        
        Private columnSHIME_Gyoumu_2 As Global.System.Data.DataColumn
        
        Private columnSHIME_Seikyu_2 As Global.System.Data.DataColumn
        
        Private columnSHIME_Nyukin_2 As Global.System.Data.DataColumn
        
        Private columnSHIME_Gyoumu_3 As Global.System.Data.DataColumn
        
        Private columnSHIME_Seikyu_3 As Global.System.Data.DataColumn
        
        Private columnSHIME_Nyukin_3 As Global.System.Data.DataColumn
        
        Private columnKAISYA_JYUSYO_FURI As Global.System.Data.DataColumn
        
        Private columnTK_DAIHYO_NAME As Global.System.Data.DataColumn
        
        Private columnTK_DAIHYO_FURI As Global.System.Data.DataColumn
        
        Private columnTK_DAIHYO_PFLG As Global.System.Data.DataColumn
        
        Private columnTK_TANTOU_PFLG As Global.System.Data.DataColumn
        
        Private columnKAISYA_ZAHYOU As Global.System.Data.DataColumn
        
        Private columnMOTO_UKE_Flg As Global.System.Data.DataColumn
        
        Private columnSITA_UKE_Flg As Global.System.Data.DataColumn
        
        Private columnTYPE_S As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_KAISYA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JISYA_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJISYA_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TORIHIKI_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TORIHIKI_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TORIHIKI_NAME_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTORIHIKI_NAME_S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HISTORY_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHISTORY_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVISION_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVISION_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTRY_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRY_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHANGE_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHANGE_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HONTEN_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHONTEN_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HONTEN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHONTEN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HONTEN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHONTEN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HONTEN_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHONTEN_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HONTEN_PFLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHONTEN_PFLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHITEN_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHITEN_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHITEN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHITEN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHITEN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHITEN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHITEN_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHITEN_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHITEN_PFLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHITEN_PFLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUSYO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUSYO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUSYO1_PFLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUSYO1_PFLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUSYO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUSYO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUSYO2_PFLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUSYO2_PFLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEIKYU_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEIKYU_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NYUKIN_DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNYUKIN_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_YUBINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_YUBIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_JYUSYO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_JYUSYO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_JYUSYO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_JYUSYO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_TEL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_TEL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_TEL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_TEL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_MEMO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_MEMO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_MEMO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_MEMO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_BIKOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_BIKOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_TANTOU_YAKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_TANTOU_YAKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_TANTOU_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_TANTOU_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_TANTOU_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_TANTOU_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_TANTOU_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_TANTOU_TEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_TANTOU_KEITAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_TANTOU_KEITAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_TANTOU_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_TANTOU_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KEISYOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEISYOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Gyoumu_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Gyoumu_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Seikyu_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Seikyu_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Nyukin_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Nyukin_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Gyoumu_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Gyoumu_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Seikyu_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Seikyu_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Nyukin_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Nyukin_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Gyoumu_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Gyoumu_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Seikyu_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Seikyu_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIME_Nyukin_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIME_Nyukin_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_JYUSYO_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_JYUSYO_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_DAIHYO_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_DAIHYO_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_DAIHYO_FURIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_DAIHYO_FURI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_DAIHYO_PFLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_DAIHYO_PFLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TK_TANTOU_PFLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTK_TANTOU_PFLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAISYA_ZAHYOUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAISYA_ZAHYOU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOTO_UKE_FlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOTO_UKE_Flg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SITA_UKE_FlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITA_UKE_Flg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPE_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_KAISYARow
            Get
                Return CType(Me.Rows(index),T_KAISYARow)
            End Get
        End Property
        
        Public Event T_KAISYARowChanging As T_KAISYARowChangeEventHandler
        
        Public Event T_KAISYARowChanged As T_KAISYARowChangeEventHandler
        
        Public Event T_KAISYARowDeleting As T_KAISYARowChangeEventHandler
        
        Public Event T_KAISYARowDeleted As T_KAISYARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT_KAISYARow(ByVal row As T_KAISYARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT_KAISYARow( _
                    ByVal JISYA_CODE As String,  _
                    ByVal TORIHIKI_CODE As String,  _
                    ByVal TORIHIKI_NAME As String,  _
                    ByVal TORIHIKI_NAME_S As String,  _
                    ByVal HISTORY_FLG As String,  _
                    ByVal DIVISION_FLG As String,  _
                    ByVal ENTRY_DAY As Date,  _
                    ByVal CHANGE_DAY As Date,  _
                    ByVal HONTEN_FLG As Boolean,  _
                    ByVal HONTEN_CODE As String,  _
                    ByVal HONTEN_NAME As String,  _
                    ByVal HONTEN_FURI As String,  _
                    ByVal HONTEN_PFLG As Boolean,  _
                    ByVal SHITEN_FLG As Boolean,  _
                    ByVal SHITEN_CODE As String,  _
                    ByVal SHITEN_NAME As String,  _
                    ByVal SHITEN_FURI As String,  _
                    ByVal SHITEN_PFLG As Boolean,  _
                    ByVal BUSYO1 As String,  _
                    ByVal BUSYO1_PFLG As Boolean,  _
                    ByVal BUSYO2 As String,  _
                    ByVal BUSYO2_PFLG As Boolean,  _
                    ByVal SEIKYU_DAY As String,  _
                    ByVal NYUKIN_DAY As String,  _
                    ByVal KAISYA_YUBIN As String,  _
                    ByVal KAISYA_JYUSYO1 As String,  _
                    ByVal KAISYA_JYUSYO2 As String,  _
                    ByVal KAISYA_TEL1 As String,  _
                    ByVal KAISYA_TEL2 As String,  _
                    ByVal KAISYA_FAX As String,  _
                    ByVal KAISYA_KEITAI As String,  _
                    ByVal KAISYA_MAIL As String,  _
                    ByVal KAISYA_URL As String,  _
                    ByVal KAISYA_MEMO1 As String,  _
                    ByVal KAISYA_MEMO2 As String,  _
                    ByVal KAISYA_BIKOU As String,  _
                    ByVal TK_TANTOU_YAKU As String,  _
                    ByVal TK_TANTOU_NAME As String,  _
                    ByVal TK_TANTOU_FURI As String,  _
                    ByVal TK_TANTOU_TEL As String,  _
                    ByVal TK_TANTOU_KEITAI As String,  _
                    ByVal TK_TANTOU_MAIL As String,  _
                    ByVal KEISYOU As String,  _
                    ByVal SHIME_Gyoumu_1 As String,  _
                    ByVal SHIME_Seikyu_1 As String,  _
                    ByVal SHIME_Nyukin_1 As String,  _
                    ByVal SHIME_Gyoumu_2 As String,  _
                    ByVal SHIME_Seikyu_2 As String,  _
                    ByVal SHIME_Nyukin_2 As String,  _
                    ByVal SHIME_Gyoumu_3 As String,  _
                    ByVal SHIME_Seikyu_3 As String,  _
                    ByVal SHIME_Nyukin_3 As String,  _
                    ByVal KAISYA_JYUSYO_FURI As String,  _
                    ByVal TK_DAIHYO_NAME As String,  _
                    ByVal TK_DAIHYO_FURI As String,  _
                    ByVal TK_DAIHYO_PFLG As Boolean,  _
                    ByVal TK_TANTOU_PFLG As Boolean,  _
                    ByVal KAISYA_ZAHYOU As String,  _
                    ByVal MOTO_UKE_Flg As Boolean,  _
                    ByVal SITA_UKE_Flg As Boolean,  _
                    ByVal TYPE_S As String) As T_KAISYARow
            Dim rowT_KAISYARow As T_KAISYARow = CType(Me.NewRow,T_KAISYARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JISYA_CODE, TORIHIKI_CODE, TORIHIKI_NAME, TORIHIKI_NAME_S, HISTORY_FLG, DIVISION_FLG, ENTRY_DAY, CHANGE_DAY, HONTEN_FLG, HONTEN_CODE, HONTEN_NAME, HONTEN_FURI, HONTEN_PFLG, SHITEN_FLG, SHITEN_CODE, SHITEN_NAME, SHITEN_FURI, SHITEN_PFLG, BUSYO1, BUSYO1_PFLG, BUSYO2, BUSYO2_PFLG, SEIKYU_DAY, NYUKIN_DAY, KAISYA_YUBIN, KAISYA_JYUSYO1, KAISYA_JYUSYO2, KAISYA_TEL1, KAISYA_TEL2, KAISYA_FAX, KAISYA_KEITAI, KAISYA_MAIL, KAISYA_URL, KAISYA_MEMO1, KAISYA_MEMO2, KAISYA_BIKOU, TK_TANTOU_YAKU, TK_TANTOU_NAME, TK_TANTOU_FURI, TK_TANTOU_TEL, TK_TANTOU_KEITAI, TK_TANTOU_MAIL, KEISYOU, SHIME_Gyoumu_1, SHIME_Seikyu_1, SHIME_Nyukin_1, SHIME_Gyoumu_2, SHIME_Seikyu_2, SHIME_Nyukin_2, SHIME_Gyoumu_3, SHIME_Seikyu_3, SHIME_Nyukin_3, KAISYA_JYUSYO_FURI, TK_DAIHYO_NAME, TK_DAIHYO_FURI, TK_DAIHYO_PFLG, TK_TANTOU_PFLG, KAISYA_ZAHYOU, MOTO_UKE_Flg, SITA_UKE_Flg, TYPE_S}
            rowT_KAISYARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_KAISYARow)
            Return rowT_KAISYARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As T_KAISYARow
            Return CType(Me.Rows.Find(New Object() {ID}),T_KAISYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
