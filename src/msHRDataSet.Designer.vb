Option Strict Off
Option Explicit On

Partial Public Class msHRDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class documentinfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of documentinfoRow)
        
        Private columnrefid As Global.System.Data.DataColumn
        
        Private columndocumentinfo As Global.System.Data.DataColumn
        
        Private columnfilename As Global.System.Data.DataColumn
        
        Public Event documentinfoRowChanging As documentinfoRowChangeEventHandler
        
        Public Event documentinfoRowChanged As documentinfoRowChangeEventHandler
        
        Public Event documentinfoRowDeleting As documentinfoRowChangeEventHandler
        
        Public Event documentinfoRowDeleted As documentinfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddocumentinfoRow(ByVal row As documentinfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddocumentinfoRow(ByVal refid As String, ByVal documentinfo As String, ByVal filename As String) As documentinfoRow
            Dim rowdocumentinfoRow As documentinfoRow = CType(Me.NewRow,documentinfoRow)
            Dim columnValuesArray() As Object = New Object() {refid, documentinfo, filename}
            rowdocumentinfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdocumentinfoRow)
            Return rowdocumentinfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByrefid(ByVal refid As String) As documentinfoRow
            Return CType(Me.Rows.Find(New Object() {refid}),documentinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As documentinfoDataTable = CType(MyBase.Clone,documentinfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New documentinfoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrefid = MyBase.Columns("refid")
            Me.columndocumentinfo = MyBase.Columns("documentinfo")
            Me.columnfilename = MyBase.Columns("filename")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrefid = New Global.System.Data.DataColumn("refid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrefid)
            Me.columndocumentinfo = New Global.System.Data.DataColumn("documentinfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumentinfo)
            Me.columnfilename = New Global.System.Data.DataColumn("filename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfilename)
            Me.columnrefid.AllowDBNull = false
            Me.columnrefid.MaxLength = 50
            Me.columndocumentinfo.MaxLength = 4000
            Me.columnfilename.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdocumentinfoRow() As documentinfoRow
            Return CType(Me.NewRow,documentinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New documentinfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(documentinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.documentinfoRowChangedEvent) Is Nothing) Then
                RaiseEvent documentinfoRowChanged(Me, New documentinfoRowChangeEvent(CType(e.Row,documentinfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.documentinfoRowChangingEvent) Is Nothing) Then
                RaiseEvent documentinfoRowChanging(Me, New documentinfoRowChangeEvent(CType(e.Row,documentinfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.documentinfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent documentinfoRowDeleted(Me, New documentinfoRowChangeEvent(CType(e.Row,documentinfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.documentinfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent documentinfoRowDeleting(Me, New documentinfoRowChangeEvent(CType(e.Row,documentinfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedocumentinfoRow(ByVal row As documentinfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "documentinfoDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class contactRefinedDataTable
        Inherits Global.System.Data.TypedTableBase(Of contactRefinedRow)
        
        Private columnrefid As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnposition As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columnstate As Global.System.Data.DataColumn
        
        Private columnphone As Global.System.Data.DataColumn
        
        Private columndetails As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnssn As Global.System.Data.DataColumn
        
        Private columndob As Global.System.Data.DataColumn
        
        Private columnsex As Global.System.Data.DataColumn
        
        Private columnhiredate As Global.System.Data.DataColumn
        
        Private columnpayrate As Global.System.Data.DataColumn
        
        Private columnjobsecurity As Global.System.Data.DataColumn
        
        Private columnmaritalstatus As Global.System.Data.DataColumn
        
        Private columnemergencycontact As Global.System.Data.DataColumn
        
        Private columnemergencyrel As Global.System.Data.DataColumn
        
        Private columnemergencyphone As Global.System.Data.DataColumn
        
        Private columnpicture As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "contactRefined"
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
        Public ReadOnly Property refidColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnrefid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property positionColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnposition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cityColumn As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stateColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phoneColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detailsColumn As Global.System.Data.DataColumn
            Get
                Return Me.columndetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ssnColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnssn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dobColumn As Global.System.Data.DataColumn
            Get
                Return Me.columndob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sexColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnsex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hiredateColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnhiredate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payrateColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnpayrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jobsecurityColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnjobsecurity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property maritalstatusColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnmaritalstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emergencycontactColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnemergencycontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emergencyrelColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnemergencyrel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emergencyphoneColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnemergencyphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pictureColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnpicture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As contactRefinedRow
            Get
                Return CType(Me.Rows(index),contactRefinedRow)
            End Get
        End Property
        
        Public Event contactRefinedRowChanging As contactRefinedRowChangeEventHandler
        
        Public Event contactRefinedRowChanged As contactRefinedRowChangeEventHandler
        
        Public Event contactRefinedRowDeleting As contactRefinedRowChangeEventHandler
        
        Public Event contactRefinedRowDeleted As contactRefinedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcontactRefinedRow(ByVal row As contactRefinedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcontactRefinedRow( _
                    ByVal refid As String,  _
                    ByVal name As String,  _
                    ByVal position As String,  _
                    ByVal address As String,  _
                    ByVal city As String,  _
                    ByVal state As String,  _
                    ByVal phone As String,  _
                    ByVal details As String,  _
                    ByVal email As String,  _
                    ByVal ssn As String,  _
                    ByVal dob As String,  _
                    ByVal sex As String,  _
                    ByVal hiredate As String,  _
                    ByVal payrate As String,  _
                    ByVal jobsecurity As String,  _
                    ByVal maritalstatus As String,  _
                    ByVal emergencycontact As String,  _
                    ByVal emergencyrel As String,  _
                    ByVal emergencyphone As String,  _
                    ByVal picture() As Byte) As contactRefinedRow
            Dim rowcontactRefinedRow As contactRefinedRow = CType(Me.NewRow,contactRefinedRow)
            Dim columnValuesArray() As Object = New Object() {refid, name, position, address, city, state, phone, details, email, ssn, dob, sex, hiredate, payrate, jobsecurity, maritalstatus, emergencycontact, emergencyrel, emergencyphone, picture}
            rowcontactRefinedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcontactRefinedRow)
            Return rowcontactRefinedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByrefid(ByVal refid As String) As contactRefinedRow
            Return CType(Me.Rows.Find(New Object() {refid}),contactRefinedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As contactRefinedDataTable = CType(MyBase.Clone,contactRefinedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New contactRefinedDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrefid = MyBase.Columns("refid")
            Me.columnname = MyBase.Columns("name")
            Me.columnposition = MyBase.Columns("position")
            Me.columnaddress = MyBase.Columns("address")
            Me.columncity = MyBase.Columns("city")
            Me.columnstate = MyBase.Columns("state")
            Me.columnphone = MyBase.Columns("phone")
            Me.columndetails = MyBase.Columns("details")
            Me.columnemail = MyBase.Columns("email")
            Me.columnssn = MyBase.Columns("ssn")
            Me.columndob = MyBase.Columns("dob")
            Me.columnsex = MyBase.Columns("sex")
            Me.columnhiredate = MyBase.Columns("hiredate")
            Me.columnpayrate = MyBase.Columns("payrate")
            Me.columnjobsecurity = MyBase.Columns("jobsecurity")
            Me.columnmaritalstatus = MyBase.Columns("maritalstatus")
            Me.columnemergencycontact = MyBase.Columns("emergencycontact")
            Me.columnemergencyrel = MyBase.Columns("emergencyrel")
            Me.columnemergencyphone = MyBase.Columns("emergencyphone")
            Me.columnpicture = MyBase.Columns("picture")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrefid = New Global.System.Data.DataColumn("refid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrefid)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnposition = New Global.System.Data.DataColumn("position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposition)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnstate = New Global.System.Data.DataColumn("state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstate)
            Me.columnphone = New Global.System.Data.DataColumn("phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphone)
            Me.columndetails = New Global.System.Data.DataColumn("details", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetails)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnssn = New Global.System.Data.DataColumn("ssn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssn)
            Me.columndob = New Global.System.Data.DataColumn("dob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob)
            Me.columnsex = New Global.System.Data.DataColumn("sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsex)
            Me.columnhiredate = New Global.System.Data.DataColumn("hiredate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhiredate)
            Me.columnpayrate = New Global.System.Data.DataColumn("payrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayrate)
            Me.columnjobsecurity = New Global.System.Data.DataColumn("jobsecurity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobsecurity)
            Me.columnmaritalstatus = New Global.System.Data.DataColumn("maritalstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaritalstatus)
            Me.columnemergencycontact = New Global.System.Data.DataColumn("emergencycontact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergencycontact)
            Me.columnemergencyrel = New Global.System.Data.DataColumn("emergencyrel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergencyrel)
            Me.columnemergencyphone = New Global.System.Data.DataColumn("emergencyphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergencyphone)
            Me.columnpicture = New Global.System.Data.DataColumn("picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpicture)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrefid}, true))
            Me.columnrefid.AllowDBNull = false
            Me.columnrefid.Unique = true
            Me.columnrefid.MaxLength = 50
            Me.columnname.MaxLength = 50
            Me.columnposition.MaxLength = 50
            Me.columnaddress.MaxLength = 4000
            Me.columncity.MaxLength = 50
            Me.columnstate.MaxLength = 50
            Me.columnphone.MaxLength = 50
            Me.columndetails.MaxLength = 4000
            Me.columnemail.MaxLength = 50
            Me.columnssn.MaxLength = 50
            Me.columndob.MaxLength = 50
            Me.columnsex.MaxLength = 50
            Me.columnhiredate.MaxLength = 50
            Me.columnpayrate.MaxLength = 50
            Me.columnjobsecurity.MaxLength = 50
            Me.columnmaritalstatus.MaxLength = 50
            Me.columnemergencycontact.MaxLength = 50
            Me.columnemergencyrel.MaxLength = 50
            Me.columnemergencyphone.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcontactRefinedRow() As contactRefinedRow
            Return CType(Me.NewRow,contactRefinedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New contactRefinedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(contactRefinedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.contactRefinedRowChangedEvent) Is Nothing) Then
                RaiseEvent contactRefinedRowChanged(Me, New contactRefinedRowChangeEvent(CType(e.Row,contactRefinedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.contactRefinedRowChangingEvent) Is Nothing) Then
                RaiseEvent contactRefinedRowChanging(Me, New contactRefinedRowChangeEvent(CType(e.Row,contactRefinedRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
