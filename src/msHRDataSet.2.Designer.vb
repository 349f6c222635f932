Option Strict Off
Option Explicit On

Partial Public Class msHRDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class contactRefinedDataTable
        Inherits Global.System.Data.TypedTableBase(Of contactRefinedRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent contactRefinedRowDeleted(Me, New contactRefinedRowChangeEvent(CType(e.Row,contactRefinedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent contactRefinedRowDeleting(Me, New contactRefinedRowChangeEvent(CType(e.Row,contactRefinedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovecontactRefinedRow(ByVal row As contactRefinedRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As msHRDataSet = New msHRDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "contactRefinedDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class healthRecordDataTable
        Inherits Global.System.Data.TypedTableBase(Of healthRecordRow)
        
        Private columnrefid As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnhealthstatus As Global.System.Data.DataColumn
        
        Private columndisease1details As Global.System.Data.DataColumn
        
        Private columnfamilyhealth As Global.System.Data.DataColumn
        
        Private columnfamilymedicalhistory As Global.System.Data.DataColumn
        
        Private columnimmunity As Global.System.Data.DataColumn
        
        Private columnears As Global.System.Data.DataColumn
        
        Private columneyes As Global.System.Data.DataColumn
        
        Private columnpharynx As Global.System.Data.DataColumn
        
        Private columnteeth As Global.System.Data.DataColumn
        
        Private columnlynphaticglands As Global.System.Data.DataColumn
        
        Private columnskin As Global.System.Data.DataColumn
        
        Private columncirculatorysystem As Global.System.Data.DataColumn
        
        Private columnbloodpressure As Global.System.Data.DataColumn
        
        Private columnrespiratorysystem As Global.System.Data.DataColumn
        
        Private columnabdomen As Global.System.Data.DataColumn
        
        Private columnurine As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "healthRecord"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property refidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrefid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property healthstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhealthstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property disease1detailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisease1details
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property familyhealthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamilyhealth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property familymedicalhistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamilymedicalhistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property immunityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimmunity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property earsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnears
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property eyesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneyes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property pharynxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpharynx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property teethColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnteeth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lynphaticglandsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlynphaticglands
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property skinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property circulatorysystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncirculatorysystem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property bloodpressureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbloodpressure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property respiratorysystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespiratorysystem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property abdomenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabdomen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property urineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As healthRecordRow
            Get
                Return CType(Me.Rows(index),healthRecordRow)
            End Get
        End Property
        
        Public Event healthRecordRowChanging As healthRecordRowChangeEventHandler
        
        Public Event healthRecordRowChanged As healthRecordRowChangeEventHandler
        
        Public Event healthRecordRowDeleting As healthRecordRowChangeEventHandler
        
        Public Event healthRecordRowDeleted As healthRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddhealthRecordRow(ByVal row As healthRecordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddhealthRecordRow( _
                    ByVal refid As String,  _
                    ByVal name As String,  _
                    ByVal healthstatus As String,  _
                    ByVal disease1details As String,  _
                    ByVal familyhealth As String,  _
                    ByVal familymedicalhistory As String,  _
                    ByVal immunity As String,  _
                    ByVal ears As String,  _
                    ByVal eyes As String,  _
                    ByVal pharynx As String,  _
                    ByVal teeth As String,  _
                    ByVal lynphaticglands As String,  _
                    ByVal skin As String,  _
                    ByVal circulatorysystem As String,  _
                    ByVal bloodpressure As String,  _
                    ByVal respiratorysystem As String,  _
                    ByVal abdomen As String,  _
                    ByVal urine As String) As healthRecordRow
            Dim rowhealthRecordRow As healthRecordRow = CType(Me.NewRow,healthRecordRow)
            Dim columnValuesArray() As Object = New Object() {refid, name, healthstatus, disease1details, familyhealth, familymedicalhistory, immunity, ears, eyes, pharynx, teeth, lynphaticglands, skin, circulatorysystem, bloodpressure, respiratorysystem, abdomen, urine}
            rowhealthRecordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowhealthRecordRow)
            Return rowhealthRecordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByrefid(ByVal refid As String) As healthRecordRow
            Return CType(Me.Rows.Find(New Object() {refid}),healthRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As healthRecordDataTable = CType(MyBase.Clone, healthRecordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New healthRecordDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnrefid = MyBase.Columns("refid")
            Me.columnname = MyBase.Columns("name")
            Me.columnhealthstatus = MyBase.Columns("healthstatus")
            Me.columndisease1details = MyBase.Columns("disease1details")
            Me.columnfamilyhealth = MyBase.Columns("familyhealth")
            Me.columnfamilymedicalhistory = MyBase.Columns("familymedicalhistory")
            Me.columnimmunity = MyBase.Columns("immunity")
            Me.columnears = MyBase.Columns("ears")
            Me.columneyes = MyBase.Columns("eyes")
            Me.columnpharynx = MyBase.Columns("pharynx")
            Me.columnteeth = MyBase.Columns("teeth")
            Me.columnlynphaticglands = MyBase.Columns("lynphaticglands")
            Me.columnskin = MyBase.Columns("skin")
            Me.columncirculatorysystem = MyBase.Columns("circulatorysystem")
            Me.columnbloodpressure = MyBase.Columns("bloodpressure")
            Me.columnrespiratorysystem = MyBase.Columns("respiratorysystem")
            Me.columnabdomen = MyBase.Columns("abdomen")
            Me.columnurine = MyBase.Columns("urine")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnrefid = New Global.System.Data.DataColumn("refid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrefid)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnhealthstatus = New Global.System.Data.DataColumn("healthstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhealthstatus)
            Me.columndisease1details = New Global.System.Data.DataColumn("disease1details", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisease1details)
            Me.columnfamilyhealth = New Global.System.Data.DataColumn("familyhealth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilyhealth)
            Me.columnfamilymedicalhistory = New Global.System.Data.DataColumn("familymedicalhistory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilymedicalhistory)
            Me.columnimmunity = New Global.System.Data.DataColumn("immunity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimmunity)
            Me.columnears = New Global.System.Data.DataColumn("ears", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnears)
            Me.columneyes = New Global.System.Data.DataColumn("eyes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneyes)
            Me.columnpharynx = New Global.System.Data.DataColumn("pharynx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpharynx)
            Me.columnteeth = New Global.System.Data.DataColumn("teeth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnteeth)
            Me.columnlynphaticglands = New Global.System.Data.DataColumn("lynphaticglands", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlynphaticglands)
            Me.columnskin = New Global.System.Data.DataColumn("skin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskin)
            Me.columncirculatorysystem = New Global.System.Data.DataColumn("circulatorysystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncirculatorysystem)
            Me.columnbloodpressure = New Global.System.Data.DataColumn("bloodpressure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbloodpressure)
            Me.columnrespiratorysystem = New Global.System.Data.DataColumn("respiratorysystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespiratorysystem)
            Me.columnabdomen = New Global.System.Data.DataColumn("abdomen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabdomen)
            Me.columnurine = New Global.System.Data.DataColumn("urine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurine)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("healthRecordKey1", New Global.System.Data.DataColumn() {Me.columnrefid}, true))
            Me.columnrefid.AllowDBNull = false
            Me.columnrefid.Unique = true
            Me.columnrefid.MaxLength = 2147483647
            Me.columnname.MaxLength = 2147483647
            Me.columnhealthstatus.MaxLength = 2147483647
            Me.columndisease1details.MaxLength = 2147483647
            Me.columnfamilyhealth.MaxLength = 2147483647
            Me.columnfamilymedicalhistory.MaxLength = 2147483647
            Me.columnimmunity.MaxLength = 2147483647
            Me.columnears.MaxLength = 2147483647
            Me.columneyes.MaxLength = 2147483647
            Me.columnpharynx.MaxLength = 2147483647
            Me.columnteeth.MaxLength = 2147483647
            Me.columnlynphaticglands.MaxLength = 2147483647
            Me.columnskin.MaxLength = 2147483647
            Me.columncirculatorysystem.MaxLength = 2147483647
            Me.columnbloodpressure.MaxLength = 2147483647
            Me.columnrespiratorysystem.MaxLength = 2147483647
            Me.columnabdomen.MaxLength = 2147483647
            Me.columnurine.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewhealthRecordRow() As healthRecordRow
            Return CType(Me.NewRow,healthRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New healthRecordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(healthRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent healthRecordRowChanged(Me, New healthRecordRowChangeEvent(CType(e.Row,healthRecordRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent healthRecordRowChanging(Me, New healthRecordRowChangeEvent(CType(e.Row,healthRecordRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent healthRecordRowDeleted(Me, New healthRecordRowChangeEvent(CType(e.Row,healthRecordRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent healthRecordRowDeleting(Me, New healthRecordRowChangeEvent(CType(e.Row,healthRecordRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovehealthRecordRow(ByVal row As healthRecordRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As msHRDataSet = New msHRDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "healthRecordDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class qualificationRow
        Inherits Global.System.Data.DataRow
        
        Private tablequalification As qualificationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablequalification = CType(Me.Table,qualificationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property refid() As String
            Get
                Return CType(Me(Me.tablequalification.refidColumn),String)
            End Get
            Set
                Me(Me.tablequalification.refidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablequalification.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'qualification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequalification.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablequalification.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'qualification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablequalification.dateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
