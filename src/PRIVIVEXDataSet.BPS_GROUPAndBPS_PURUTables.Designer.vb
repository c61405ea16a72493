Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BPS_GROUPDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnUSR_GROUP = New Global.System.Data.DataColumn("USR_GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_GROUP)
            Me.columnRESBOSNAME2 = New Global.System.Data.DataColumn("RESBOSNAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESBOSNAME2)
            Me.columnBOSNAME2_Flg = New Global.System.Data.DataColumn("BOSNAME2_Flg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOSNAME2_Flg)
            Me.columnBOSNAME1 = New Global.System.Data.DataColumn("BOSNAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOSNAME1)
            Me.columnBOSNAME1_Flg = New Global.System.Data.DataColumn("BOSNAME1_Flg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOSNAME1_Flg)
            Me.columnRESNAME = New Global.System.Data.DataColumn("RESNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESNAME)
            Me.columnUSER_SERIAL = New Global.System.Data.DataColumn("USER_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_SERIAL)
            Me.columnUSR_ID = New Global.System.Data.DataColumn("USR_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_ID)
            Me.columnHistory_Flg = New Global.System.Data.DataColumn("History_Flg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistory_Flg)
            Me.columnDivision_Flg = New Global.System.Data.DataColumn("Division_Flg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivision_Flg)
            Me.columnENTRYDAY = New Global.System.Data.DataColumn("ENTRYDAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRYDAY)
            Me.columnWRITE_NAME = New Global.System.Data.DataColumn("WRITE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRITE_NAME)
            Me.columnWRITE_ID = New Global.System.Data.DataColumn("WRITE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRITE_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnUSR_GROUP.MaxLength = 50
            Me.columnRESBOSNAME2.MaxLength = 20
            Me.columnBOSNAME2_Flg.MaxLength = 1
            Me.columnBOSNAME1.MaxLength = 20
            Me.columnBOSNAME1_Flg.MaxLength = 1
            Me.columnRESNAME.MaxLength = 20
            Me.columnUSER_SERIAL.MaxLength = 20
            Me.columnUSR_ID.MaxLength = 13
            Me.columnHistory_Flg.MaxLength = 1
            Me.columnDivision_Flg.MaxLength = 10
            Me.columnWRITE_NAME.MaxLength = 20
            Me.columnWRITE_ID.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBPS_GROUPRow() As BPS_GROUPRow
            Return CType(Me.NewRow,BPS_GROUPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BPS_GROUPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BPS_GROUPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BPS_GROUPRowChanged(Me, New BPS_GROUPRowChangeEvent(CType(e.Row,BPS_GROUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BPS_GROUPRowChanging(Me, New BPS_GROUPRowChangeEvent(CType(e.Row,BPS_GROUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BPS_GROUPRowDeleted(Me, New BPS_GROUPRowChangeEvent(CType(e.Row,BPS_GROUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BPS_GROUPRowDeleting(Me, New BPS_GROUPRowChangeEvent(CType(e.Row,BPS_GROUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBPS_GROUPRow(ByVal row As BPS_GROUPRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "BPS_GROUPDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BPS_PURUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSERIAL As Global.System.Data.DataColumn
        
        Private columnREV As Global.System.Data.DataColumn
        
        Private columnHISTORY_FLG As Global.System.Data.DataColumn
        
        Private columnDIVISION_FLG As Global.System.Data.DataColumn
        
        Private columnENTRYDAY As Global.System.Data.DataColumn
        
        Private columnWrite_Serial As Global.System.Data.DataColumn
        
        Private columnSYS_NAME As Global.System.Data.DataColumn
        
        Private columnCLASS As Global.System.Data.DataColumn
        
        Private columnVIEW_ORDER As Global.System.Data.DataColumn
        
        Private columnVIEW_B As Global.System.Data.DataColumn
        
        Private columnVIEW_S As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BPS_PURU"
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
        Public ReadOnly Property SERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREV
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
        Public ReadOnly Property ENTRYDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRYDAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Write_SerialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrite_Serial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYS_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYS_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIEW_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIEW_S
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BPS_PURURow
            Get
                Return CType(Me.Rows(index),BPS_PURURow)
            End Get
        End Property
        
        Public Event BPS_PURURowChanging As BPS_PURURowChangeEventHandler
        
        Public Event BPS_PURURowChanged As BPS_PURURowChangeEventHandler
        
        Public Event BPS_PURURowDeleting As BPS_PURURowChangeEventHandler
        
        Public Event BPS_PURURowDeleted As BPS_PURURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBPS_PURURow(ByVal row As BPS_PURURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBPS_PURURow(ByVal SERIAL As String, ByVal REV As String, ByVal HISTORY_FLG As String, ByVal DIVISION_FLG As String, ByVal ENTRYDAY As Date, ByVal Write_Serial As String, ByVal SYS_NAME As String, ByVal _CLASS As String, ByVal VIEW_ORDER As String, ByVal VIEW_B As String, ByVal VIEW_S As String) As BPS_PURURow
            Dim rowBPS_PURURow As BPS_PURURow = CType(Me.NewRow,BPS_PURURow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SERIAL, REV, HISTORY_FLG, DIVISION_FLG, ENTRYDAY, Write_Serial, SYS_NAME, _CLASS, VIEW_ORDER, VIEW_B, VIEW_S}
            rowBPS_PURURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBPS_PURURow)
            Return rowBPS_PURURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As BPS_PURURow
            Return CType(Me.Rows.Find(New Object() {ID}),BPS_PURURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BPS_PURUDataTable = CType(MyBase.Clone,BPS_PURUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BPS_PURUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSERIAL = MyBase.Columns("SERIAL")
            Me.columnREV = MyBase.Columns("REV")
            Me.columnHISTORY_FLG = MyBase.Columns("HISTORY_FLG")
            Me.columnDIVISION_FLG = MyBase.Columns("DIVISION_FLG")
            Me.columnENTRYDAY = MyBase.Columns("ENTRYDAY")
            Me.columnWrite_Serial = MyBase.Columns("Write_Serial")
            Me.columnSYS_NAME = MyBase.Columns("SYS_NAME")
            Me.columnCLASS = MyBase.Columns("CLASS")
            Me.columnVIEW_ORDER = MyBase.Columns("VIEW_ORDER")
            Me.columnVIEW_B = MyBase.Columns("VIEW_B")
            Me.columnVIEW_S = MyBase.Columns("VIEW_S")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSERIAL = New Global.System.Data.DataColumn("SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIAL)
            Me.columnREV = New Global.System.Data.DataColumn("REV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREV)
            Me.columnHISTORY_FLG = New Global.System.Data.DataColumn("HISTORY_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTORY_FLG)
            Me.columnDIVISION_FLG = New Global.System.Data.DataColumn("DIVISION_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION_FLG)
            Me.columnENTRYDAY = New Global.System.Data.DataColumn("ENTRYDAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRYDAY)
            Me.columnWrite_Serial = New Global.System.Data.DataColumn("Write_Serial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrite_Serial)
            Me.columnSYS_NAME = New Global.System.Data.DataColumn("SYS_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYS_NAME)
            Me.columnCLASS = New Global.System.Data.DataColumn("CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCLASS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "CLASSColumn")
            Me.columnCLASS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCLASS")
            Me.columnCLASS.ExtendedProperties.Add("Generator_UserColumnName", "CLASS")
            MyBase.Columns.Add(Me.columnCLASS)
            Me.columnVIEW_ORDER = New Global.System.Data.DataColumn("VIEW_ORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_ORDER)
            Me.columnVIEW_B = New Global.System.Data.DataColumn("VIEW_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_B)
            Me.columnVIEW_S = New Global.System.Data.DataColumn("VIEW_S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIEW_S)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnSERIAL.MaxLength = 8
            Me.columnREV.MaxLength = 3
            Me.columnHISTORY_FLG.MaxLength = 1
            Me.columnDIVISION_FLG.MaxLength = 1
            Me.columnWrite_Serial.MaxLength = 7
            Me.columnSYS_NAME.MaxLength = 100
            Me.columnCLASS.MaxLength = 200
            Me.columnVIEW_ORDER.MaxLength = 3
            Me.columnVIEW_B.MaxLength = 100
            Me.columnVIEW_S.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBPS_PURURow() As BPS_PURURow
            Return CType(Me.NewRow,BPS_PURURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BPS_PURURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BPS_PURURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BPS_PURURowChanged(Me, New BPS_PURURowChangeEvent(CType(e.Row,BPS_PURURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BPS_PURURowChanging(Me, New BPS_PURURowChangeEvent(CType(e.Row,BPS_PURURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BPS_PURURowDeleted(Me, New BPS_PURURowChangeEvent(CType(e.Row,BPS_PURURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BPS_PURURowDeleting(Me, New BPS_PURURowChangeEvent(CType(e.Row,BPS_PURURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBPS_PURURow(ByVal row As BPS_PURURow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
