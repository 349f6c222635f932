Option Strict Off
Option Explicit On

Partial Public Class msDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class scheduleDataTable
        Inherits Global.System.Data.TypedTableBase(Of scheduleRow)
        
        Private columntaskid As Global.System.Data.DataColumn
        
        Private columntasktype As Global.System.Data.DataColumn
        
        Private columntaskpriority As Global.System.Data.DataColumn
        
        Private columnPersonnel1 As Global.System.Data.DataColumn
        
        Private columnpersonnel2 As Global.System.Data.DataColumn
        
        Private columnPersonnel3 As Global.System.Data.DataColumn
        
        Private columnscheduledate As Global.System.Data.DataColumn
        
        Private columnschedulestart As Global.System.Data.DataColumn
        
        Private columnscheduleend As Global.System.Data.DataColumn
        
        Private columnstarttime As Global.System.Data.DataColumn
        
        Private columnendtime As Global.System.Data.DataColumn
        
        Private columnrequestby As Global.System.Data.DataColumn
        
        Private columnestdowntime As Global.System.Data.DataColumn
        
        Private columnrecurrencefreq As Global.System.Data.DataColumn
        
        Private columnreccurenceends As Global.System.Data.DataColumn
        
        Private columnclient As Global.System.Data.DataColumn
        
        Private columnclassification As Global.System.Data.DataColumn
        
        Private columninstructions As Global.System.Data.DataColumn
        
        Private columnsafetyinstructions As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnCompletedate As Global.System.Data.DataColumn
        
        Private columninspectedby As Global.System.Data.DataColumn
        
        Private columntimedownhr As Global.System.Data.DataColumn
        
        Private columntimedownmin As Global.System.Data.DataColumn
        
        Private columnmetervalue As Global.System.Data.DataColumn
        
        Private columncompletionNotes As Global.System.Data.DataColumn
        
        Private columncompletedstatus As Global.System.Data.DataColumn
        
        Private columnnextrun As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columntaskid = New Global.System.Data.DataColumn("taskid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaskid)
            Me.columntasktype = New Global.System.Data.DataColumn("tasktype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntasktype)
            Me.columntaskpriority = New Global.System.Data.DataColumn("taskpriority", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaskpriority)
            Me.columnPersonnel1 = New Global.System.Data.DataColumn("Personnel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonnel1)
            Me.columnpersonnel2 = New Global.System.Data.DataColumn("personnel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersonnel2)
            Me.columnPersonnel3 = New Global.System.Data.DataColumn("Personnel3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonnel3)
            Me.columnscheduledate = New Global.System.Data.DataColumn("scheduledate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscheduledate)
            Me.columnschedulestart = New Global.System.Data.DataColumn("schedulestart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschedulestart)
            Me.columnscheduleend = New Global.System.Data.DataColumn("scheduleend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscheduleend)
            Me.columnstarttime = New Global.System.Data.DataColumn("starttime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstarttime)
            Me.columnendtime = New Global.System.Data.DataColumn("endtime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendtime)
            Me.columnrequestby = New Global.System.Data.DataColumn("requestby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrequestby)
            Me.columnestdowntime = New Global.System.Data.DataColumn("estdowntime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestdowntime)
            Me.columnrecurrencefreq = New Global.System.Data.DataColumn("recurrencefreq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecurrencefreq)
            Me.columnreccurenceends = New Global.System.Data.DataColumn("reccurenceends", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreccurenceends)
            Me.columnclient = New Global.System.Data.DataColumn("client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient)
            Me.columnclassification = New Global.System.Data.DataColumn("classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclassification)
            Me.columninstructions = New Global.System.Data.DataColumn("instructions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninstructions)
            Me.columnsafetyinstructions = New Global.System.Data.DataColumn("safetyinstructions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsafetyinstructions)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnCompletedate = New Global.System.Data.DataColumn("Completedate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletedate)
            Me.columninspectedby = New Global.System.Data.DataColumn("inspectedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninspectedby)
            Me.columntimedownhr = New Global.System.Data.DataColumn("timedownhr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimedownhr)
            Me.columntimedownmin = New Global.System.Data.DataColumn("timedownmin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimedownmin)
            Me.columnmetervalue = New Global.System.Data.DataColumn("metervalue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmetervalue)
            Me.columncompletionNotes = New Global.System.Data.DataColumn("completionNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompletionNotes)
            Me.columncompletedstatus = New Global.System.Data.DataColumn("completedstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompletedstatus)
            Me.columnnextrun = New Global.System.Data.DataColumn("nextrun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnextrun)
            Me.columntaskid.MaxLength = 2147483647
            Me.columntasktype.MaxLength = 2147483647
            Me.columntaskpriority.MaxLength = 2147483647
            Me.columnPersonnel1.MaxLength = 2147483647
            Me.columnpersonnel2.MaxLength = 2147483647
            Me.columnPersonnel3.MaxLength = 2147483647
            Me.columnscheduledate.MaxLength = 2147483647
            Me.columnschedulestart.MaxLength = 2147483647
            Me.columnscheduleend.MaxLength = 2147483647
            Me.columnstarttime.MaxLength = 2147483647
            Me.columnendtime.MaxLength = 2147483647
            Me.columnrequestby.MaxLength = 2147483647
            Me.columnestdowntime.MaxLength = 2147483647
            Me.columnrecurrencefreq.MaxLength = 2147483647
            Me.columnreccurenceends.MaxLength = 2147483647
            Me.columnclient.MaxLength = 2147483647
            Me.columnclassification.MaxLength = 2147483647
            Me.columninstructions.MaxLength = 2147483647
            Me.columnsafetyinstructions.MaxLength = 2147483647
            Me.columnComments.MaxLength = 2147483647
            Me.columnCompletedate.MaxLength = 2147483647
            Me.columninspectedby.MaxLength = 2147483647
            Me.columntimedownhr.MaxLength = 2147483647
            Me.columntimedownmin.MaxLength = 2147483647
            Me.columnmetervalue.MaxLength = 2147483647
            Me.columncompletionNotes.MaxLength = 2147483647
            Me.columncompletedstatus.MaxLength = 2147483647
            Me.columnnextrun.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewscheduleRow() As scheduleRow
            Return CType(Me.NewRow,scheduleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New scheduleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(scheduleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent scheduleRowChanged(Me, New scheduleRowChangeEvent(CType(e.Row,scheduleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent scheduleRowChanging(Me, New scheduleRowChangeEvent(CType(e.Row,scheduleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent scheduleRowDeleted(Me, New scheduleRowChangeEvent(CType(e.Row,scheduleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent scheduleRowDeleting(Me, New scheduleRowChangeEvent(CType(e.Row,scheduleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovescheduleRow(ByVal row As scheduleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As msDataDataSet = New msDataDataSet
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
            attribute2.FixedValue = "scheduleDataTable"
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
    Partial Public Class safetymanagementDataTable
        Inherits Global.System.Data.TypedTableBase(Of safetymanagementRow)
        
        Private columnrefid As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnsex As Global.System.Data.DataColumn
        
        Private columnage As Global.System.Data.DataColumn
        
        Private columnhiredate As Global.System.Data.DataColumn
        
        Private columnaccidenttype As Global.System.Data.DataColumn
        
        Private columnworkstatus As Global.System.Data.DataColumn
        
        Private columndamagenature As Global.System.Data.DataColumn
        
        Private columnequipmentdamage As Global.System.Data.DataColumn
        
        Private columndateofincident As Global.System.Data.DataColumn
        
        Private columntimeofincident As Global.System.Data.DataColumn
        
        Private columnnameofwitness As Global.System.Data.DataColumn
        
        Private columnnatureofinjuries As Global.System.Data.DataColumn
        
        Private columncostofdamage As Global.System.Data.DataColumn
        
        Private columndamagelocation As Global.System.Data.DataColumn
        
        Private columnjobprocedure As Global.System.Data.DataColumn
        
        Private columnjobassignment As Global.System.Data.DataColumn
        
        Private columnjobinstructions As Global.System.Data.DataColumn
        
        Private columnincidentdescription As Global.System.Data.DataColumn
        
        Private columntreamentprovided As Global.System.Data.DataColumn
        
        Private columnrisk As Global.System.Data.DataColumn
        
        Private columnreccurencechance As Global.System.Data.DataColumn
        
        Private columnimmediatecause As Global.System.Data.DataColumn
        
        Private columnbasiccause As Global.System.Data.DataColumn
        
        Private columnrootcause As Global.System.Data.DataColumn
        
        Private columncorrective As Global.System.Data.DataColumn
        
        Private columnhealthsafety As Global.System.Data.DataColumn
        
        Private columninvestigationby As Global.System.Data.DataColumn
        
        Private columnsupervisor As Global.System.Data.DataColumn
        
        Private columnsafetymanger As Global.System.Data.DataColumn
        
        Private columnplatmanger As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "safetymanagement"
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
        Public ReadOnly Property sexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property hiredateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhiredate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property accidenttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccidenttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property workstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworkstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property damagenatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndamagenature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property equipmentdamageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnequipmentdamage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dateofincidentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateofincident
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property timeofincidentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeofincident
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nameofwitnessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnameofwitness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property natureofinjuriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnatureofinjuries
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property costofdamageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncostofdamage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property damagelocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndamagelocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property jobprocedureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobprocedure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property jobassignmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobassignment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property jobinstructionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobinstructions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property incidentdescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincidentdescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property treamentprovidedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntreamentprovided
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property riskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrisk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property reccurencechanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreccurencechance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property immediatecauseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimmediatecause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property basiccauseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbasiccause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rootcauseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrootcause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property correctiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncorrective
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property healthsafetyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhealthsafety
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property investigationbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvestigationby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property supervisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupervisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property safetymangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsafetymanger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property platmangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplatmanger
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(False), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As safetymanagementRow
            Get
                Return CType(Me.Rows(index),safetymanagementRow)
            End Get
        End Property
        
        Public Event safetymanagementRowChanging As safetymanagementRowChangeEventHandler
        
        Public Event safetymanagementRowChanged As safetymanagementRowChangeEventHandler
        
        Public Event safetymanagementRowDeleting As safetymanagementRowChangeEventHandler
        
        Public Event safetymanagementRowDeleted As safetymanagementRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddsafetymanagementRow(ByVal row As safetymanagementRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddsafetymanagementRow( _
                    ByVal refid As String,  _
                    ByVal name As String,  _
                    ByVal sex As String,  _
                    ByVal age As String,  _
                    ByVal hiredate As String,  _
                    ByVal accidenttype As String,  _
                    ByVal workstatus As String,  _
                    ByVal damagenature As String,  _
                    ByVal equipmentdamage As String,  _
                    ByVal dateofincident As String,  _
                    ByVal timeofincident As String,  _
                    ByVal nameofwitness As String,  _
                    ByVal natureofinjuries As String,  _
                    ByVal costofdamage As String,  _
                    ByVal damagelocation As String,  _
                    ByVal jobprocedure As String,  _
                    ByVal jobassignment As String,  _
                    ByVal jobinstructions As String,  _
                    ByVal incidentdescription As String,  _
                    ByVal treamentprovided As String,  _
                    ByVal risk As String,  _
                    ByVal reccurencechance As String,  _
                    ByVal immediatecause As String,  _
                    ByVal basiccause As String,  _
                    ByVal rootcause As String,  _
                    ByVal corrective As String,  _
                    ByVal healthsafety As String,  _
                    ByVal investigationby As String,  _
                    ByVal supervisor As String,  _
                    ByVal safetymanger As String,  _
                    ByVal platmanger As String) As safetymanagementRow
            Dim rowsafetymanagementRow As safetymanagementRow = CType(Me.NewRow,safetymanagementRow)
            Dim columnValuesArray() As Object = New Object() {refid, name, sex, age, hiredate, accidenttype, workstatus, damagenature, equipmentdamage, dateofincident, timeofincident, nameofwitness, natureofinjuries, costofdamage, damagelocation, jobprocedure, jobassignment, jobinstructions, incidentdescription, treamentprovided, risk, reccurencechance, immediatecause, basiccause, rootcause, corrective, healthsafety, investigationby, supervisor, safetymanger, platmanger}
            rowsafetymanagementRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsafetymanagementRow)
            Return rowsafetymanagementRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As safetymanagementDataTable = CType(MyBase.Clone,safetymanagementDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New safetymanagementDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnrefid = MyBase.Columns("refid")
            Me.columnname = MyBase.Columns("name")
            Me.columnsex = MyBase.Columns("sex")
            Me.columnage = MyBase.Columns("age")
            Me.columnhiredate = MyBase.Columns("hiredate")
            Me.columnaccidenttype = MyBase.Columns("accidenttype")
            Me.columnworkstatus = MyBase.Columns("workstatus")
            Me.columndamagenature = MyBase.Columns("damagenature")
            Me.columnequipmentdamage = MyBase.Columns("equipmentdamage")
            Me.columndateofincident = MyBase.Columns("dateofincident")
            Me.columntimeofincident = MyBase.Columns("timeofincident")
            Me.columnnameofwitness = MyBase.Columns("nameofwitness")
            Me.columnnatureofinjuries = MyBase.Columns("natureofinjuries")
            Me.columncostofdamage = MyBase.Columns("costofdamage")
            Me.columndamagelocation = MyBase.Columns("damagelocation")
            Me.columnjobprocedure = MyBase.Columns("jobprocedure")
            Me.columnjobassignment = MyBase.Columns("jobassignment")
            Me.columnjobinstructions = MyBase.Columns("jobinstructions")
            Me.columnincidentdescription = MyBase.Columns("incidentdescription")
            Me.columntreamentprovided = MyBase.Columns("treamentprovided")
            Me.columnrisk = MyBase.Columns("risk")
            Me.columnreccurencechance = MyBase.Columns("reccurencechance")
            Me.columnimmediatecause = MyBase.Columns("immediatecause")
            Me.columnbasiccause = MyBase.Columns("basiccause")
            Me.columnrootcause = MyBase.Columns("rootcause")
            Me.columncorrective = MyBase.Columns("corrective")
            Me.columnhealthsafety = MyBase.Columns("healthsafety")
            Me.columninvestigationby = MyBase.Columns("investigationby")
            Me.columnsupervisor = MyBase.Columns("supervisor")
            Me.columnsafetymanger = MyBase.Columns("safetymanger")
            Me.columnplatmanger = MyBase.Columns("platmanger")
        End Sub
        
    End Class
    
End Class
