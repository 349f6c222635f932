Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("msWRdbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class msWRdbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableWorkRequestTB As WorkRequestTBDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("WorkRequestTB")) Is Nothing) Then
                MyBase.Tables.Add(New WorkRequestTBDataTable(ds.Tables("WorkRequestTB")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkRequestTB() As WorkRequestTBDataTable
        Get
            Return Me.tableWorkRequestTB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As msWRdbDataSet = CType(MyBase.Clone,msWRdbDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("WorkRequestTB")) Is Nothing) Then
                MyBase.Tables.Add(New WorkRequestTBDataTable(ds.Tables("WorkRequestTB")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableWorkRequestTB = CType(MyBase.Tables("WorkRequestTB"),WorkRequestTBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkRequestTB) Is Nothing) Then
                Me.tableWorkRequestTB.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "msWRdbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/msWRdbDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableWorkRequestTB = New WorkRequestTBDataTable()
        MyBase.Tables.Add(Me.tableWorkRequestTB)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWorkRequestTB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As msWRdbDataSet = New msWRdbDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub WorkRequestTBRowChangeEventHandler(ByVal sender As Object, ByVal e As WorkRequestTBRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WorkRequestTBDataTable
        Inherits Global.System.Data.TypedTableBase(Of WorkRequestTBRow)
        
        Private columnrefid As Global.System.Data.DataColumn
        
        Private columnestime As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnrequestby As Global.System.Data.DataColumn
        
        Private columnrequestdate As Global.System.Data.DataColumn
        
        Private columnclassification As Global.System.Data.DataColumn
        
        Private columnsafetyinstructions As Global.System.Data.DataColumn
        
        Private columnequipment As Global.System.Data.DataColumn
        
        Private columnworktype As Global.System.Data.DataColumn
        
        Private columnworktodo As Global.System.Data.DataColumn
        
        Private columncomments As Global.System.Data.DataColumn
        
        Private columnschedulestart As Global.System.Data.DataColumn
        
        Private columnschedulend As Global.System.Data.DataColumn
        
        Private columnassignedto As Global.System.Data.DataColumn
        
        Private columnendtime As Global.System.Data.DataColumn
        
        Private columnstarttime As Global.System.Data.DataColumn
        
        Private columnresponsiblemanager As Global.System.Data.DataColumn
        
        Private columndatecompleted As Global.System.Data.DataColumn
        
        Private columncompletedby As Global.System.Data.DataColumn
        
        Private columntimedownhrs As Global.System.Data.DataColumn
        
        Private columntimdownmins As Global.System.Data.DataColumn
        
        Private columnmetervalue As Global.System.Data.DataColumn
        
        Private columncurrentstatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WorkRequestTB"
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
        Public ReadOnly Property refidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrefid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property requestbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrequestby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property requestdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrequestdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property classificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclassification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property safetyinstructionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsafetyinstructions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property equipmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnequipment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property worktypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworktype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property worktodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworktodo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property schedulestartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschedulestart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property schedulendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschedulend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assignedtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassignedto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property endtimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendtime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property starttimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstarttime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property responsiblemanagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresponsiblemanager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datecompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatecompleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property completedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompletedby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property timedownhrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimedownhrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property timdownminsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimdownmins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property metervalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmetervalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property currentstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrentstatus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WorkRequestTBRow
            Get
                Return CType(Me.Rows(index),WorkRequestTBRow)
            End Get
        End Property
        
        Public Event WorkRequestTBRowChanging As WorkRequestTBRowChangeEventHandler
        
        Public Event WorkRequestTBRowChanged As WorkRequestTBRowChangeEventHandler
        
        Public Event WorkRequestTBRowDeleting As WorkRequestTBRowChangeEventHandler
        
        Public Event WorkRequestTBRowDeleted As WorkRequestTBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWorkRequestTBRow(ByVal row As WorkRequestTBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWorkRequestTBRow( _
                    ByVal refid As String,  _
                    ByVal estime As String,  _
                    ByVal description As String,  _
                    ByVal requestby As String,  _
                    ByVal requestdate As String,  _
                    ByVal classification As String,  _
                    ByVal safetyinstructions As String,  _
                    ByVal equipment As String,  _
                    ByVal worktype As String,  _
                    ByVal worktodo As String,  _
                    ByVal comments As String,  _
                    ByVal schedulestart As String,  _
                    ByVal schedulend As String,  _
                    ByVal assignedto As String,  _
                    ByVal endtime As String,  _
                    ByVal starttime As String,  _
                    ByVal responsiblemanager As String,  _
                    ByVal datecompleted As String,  _
                    ByVal completedby As String,  _
                    ByVal timedownhrs As String,  _
                    ByVal timdownmins As String,  _
                    ByVal metervalue As String,  _
                    ByVal currentstatus As String) As WorkRequestTBRow
            Dim rowWorkRequestTBRow As WorkRequestTBRow = CType(Me.NewRow,WorkRequestTBRow)
            Dim columnValuesArray() As Object = New Object() {refid, estime, description, requestby, requestdate, classification, safetyinstructions, equipment, worktype, worktodo, comments, schedulestart, schedulend, assignedto, endtime, starttime, responsiblemanager, datecompleted, completedby, timedownhrs, timdownmins, metervalue, currentstatus}
            rowWorkRequestTBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWorkRequestTBRow)
            Return rowWorkRequestTBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WorkRequestTBDataTable = CType(MyBase.Clone,WorkRequestTBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WorkRequestTBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrefid = MyBase.Columns("refid")
            Me.columnestime = MyBase.Columns("estime")
            Me.columndescription = MyBase.Columns("description")
            Me.columnrequestby = MyBase.Columns("requestby")
            Me.columnrequestdate = MyBase.Columns("requestdate")
            Me.columnclassification = MyBase.Columns("classification")
            Me.columnsafetyinstructions = MyBase.Columns("safetyinstructions")
            Me.columnequipment = MyBase.Columns("equipment")
            Me.columnworktype = MyBase.Columns("worktype")
            Me.columnworktodo = MyBase.Columns("worktodo")
            Me.columncomments = MyBase.Columns("comments")
            Me.columnschedulestart = MyBase.Columns("schedulestart")
            Me.columnschedulend = MyBase.Columns("schedulend")
            Me.columnassignedto = MyBase.Columns("assignedto")
            Me.columnendtime = MyBase.Columns("endtime")
            Me.columnstarttime = MyBase.Columns("starttime")
            Me.columnresponsiblemanager = MyBase.Columns("responsiblemanager")
            Me.columndatecompleted = MyBase.Columns("datecompleted")
            Me.columncompletedby = MyBase.Columns("completedby")
            Me.columntimedownhrs = MyBase.Columns("timedownhrs")
            Me.columntimdownmins = MyBase.Columns("timdownmins")
            Me.columnmetervalue = MyBase.Columns("metervalue")
            Me.columncurrentstatus = MyBase.Columns("currentstatus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrefid = New Global.System.Data.DataColumn("refid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrefid)
            Me.columnestime = New Global.System.Data.DataColumn("estime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestime)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnrequestby = New Global.System.Data.DataColumn("requestby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrequestby)
            Me.columnrequestdate = New Global.System.Data.DataColumn("requestdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrequestdate)
            Me.columnclassification = New Global.System.Data.DataColumn("classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclassification)
            Me.columnsafetyinstructions = New Global.System.Data.DataColumn("safetyinstructions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsafetyinstructions)
            Me.columnequipment = New Global.System.Data.DataColumn("equipment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnequipment)
            Me.columnworktype = New Global.System.Data.DataColumn("worktype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworktype)
            Me.columnworktodo = New Global.System.Data.DataColumn("worktodo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworktodo)
            Me.columncomments = New Global.System.Data.DataColumn("comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomments)
            Me.columnschedulestart = New Global.System.Data.DataColumn("schedulestart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschedulestart)
            Me.columnschedulend = New Global.System.Data.DataColumn("schedulend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschedulend)
            Me.columnassignedto = New Global.System.Data.DataColumn("assignedto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassignedto)
            Me.columnendtime = New Global.System.Data.DataColumn("endtime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendtime)
            Me.columnstarttime = New Global.System.Data.DataColumn("starttime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstarttime)
            Me.columnresponsiblemanager = New Global.System.Data.DataColumn("responsiblemanager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresponsiblemanager)
            Me.columndatecompleted = New Global.System.Data.DataColumn("datecompleted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatecompleted)
            Me.columncompletedby = New Global.System.Data.DataColumn("completedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompletedby)
            Me.columntimedownhrs = New Global.System.Data.DataColumn("timedownhrs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimedownhrs)
            Me.columntimdownmins = New Global.System.Data.DataColumn("timdownmins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimdownmins)
            Me.columnmetervalue = New Global.System.Data.DataColumn("metervalue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmetervalue)
            Me.columncurrentstatus = New Global.System.Data.DataColumn("currentstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrentstatus)
            Me.columnrefid.MaxLength = 2147483647
            Me.columnestime.MaxLength = 2147483647
            Me.columndescription.MaxLength = 2147483647
            Me.columnrequestby.MaxLength = 2147483647
            Me.columnrequestdate.MaxLength = 2147483647
            Me.columnclassification.MaxLength = 2147483647
            Me.columnsafetyinstructions.MaxLength = 2147483647
            Me.columnequipment.MaxLength = 2147483647
            Me.columnworktype.MaxLength = 2147483647
            Me.columnworktodo.MaxLength = 2147483647
            Me.columncomments.MaxLength = 2147483647
            Me.columnschedulestart.MaxLength = 2147483647
            Me.columnschedulend.MaxLength = 2147483647
            Me.columnassignedto.MaxLength = 2147483647
            Me.columnendtime.MaxLength = 2147483647
            Me.columnstarttime.MaxLength = 2147483647
            Me.columnresponsiblemanager.MaxLength = 2147483647
            Me.columndatecompleted.MaxLength = 2147483647
            Me.columncompletedby.MaxLength = 2147483647
            Me.columntimedownhrs.MaxLength = 2147483647
            Me.columntimdownmins.MaxLength = 2147483647
            Me.columnmetervalue.MaxLength = 2147483647
            Me.columncurrentstatus.MaxLength = 18
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWorkRequestTBRow() As WorkRequestTBRow
            Return CType(Me.NewRow,WorkRequestTBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WorkRequestTBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WorkRequestTBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WorkRequestTBRowChangedEvent) Is Nothing) Then
                RaiseEvent WorkRequestTBRowChanged(Me, New WorkRequestTBRowChangeEvent(CType(e.Row,WorkRequestTBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WorkRequestTBRowChangingEvent) Is Nothing) Then
                RaiseEvent WorkRequestTBRowChanging(Me, New WorkRequestTBRowChangeEvent(CType(e.Row,WorkRequestTBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WorkRequestTBRowDeletedEvent) Is Nothing) Then
                RaiseEvent WorkRequestTBRowDeleted(Me, New WorkRequestTBRowChangeEvent(CType(e.Row,WorkRequestTBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WorkRequestTBRowDeletingEvent) Is Nothing) Then
                RaiseEvent WorkRequestTBRowDeleting(Me, New WorkRequestTBRowChangeEvent(CType(e.Row,WorkRequestTBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWorkRequestTBRow(ByVal row As WorkRequestTBRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As msWRdbDataSet = New msWRdbDataSet()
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
            attribute2.FixedValue = "WorkRequestTBDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WorkRequestTBRow
        Inherits Global.System.Data.DataRow
        
        Private tableWorkRequestTB As WorkRequestTBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWorkRequestTB = CType(Me.Table,WorkRequestTBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property refid() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.refidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'refid' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.refidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estime() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.estimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estime' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.estimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property requestby() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.requestbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'requestby' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.requestbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property requestdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.requestdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'requestdate' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.requestdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property classification() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.classificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'classification' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.classificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property safetyinstructions() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.safetyinstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'safetyinstructions' in table 'WorkRequestTB' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.safetyinstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property equipment() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.equipmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'equipment' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.equipmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property worktype() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.worktypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'worktype' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.worktypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property worktodo() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.worktodoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'worktodo' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.worktodoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comments' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property schedulestart() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.schedulestartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'schedulestart' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.schedulestartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property schedulend() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.schedulendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'schedulend' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.schedulendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assignedto() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.assignedtoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assignedto' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.assignedtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property endtime() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.endtimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endtime' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.endtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property starttime() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.starttimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'starttime' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.starttimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property responsiblemanager() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.responsiblemanagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'responsiblemanager' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.responsiblemanagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datecompleted() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.datecompletedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datecompleted' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.datecompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property completedby() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.completedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'completedby' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.completedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property timedownhrs() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.timedownhrsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timedownhrs' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.timedownhrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property timdownmins() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.timdownminsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timdownmins' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.timdownminsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property metervalue() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.metervalueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'metervalue' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.metervalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property currentstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkRequestTB.currentstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currentstatus' in table 'WorkRequestTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkRequestTB.currentstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrefidNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.refidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrefidNull()
            Me(Me.tableWorkRequestTB.refidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestimeNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.estimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestimeNull()
            Me(Me.tableWorkRequestTB.estimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableWorkRequestTB.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrequestbyNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.requestbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrequestbyNull()
            Me(Me.tableWorkRequestTB.requestbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrequestdateNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.requestdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrequestdateNull()
            Me(Me.tableWorkRequestTB.requestdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclassificationNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.classificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclassificationNull()
            Me(Me.tableWorkRequestTB.classificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssafetyinstructionsNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.safetyinstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsafetyinstructionsNull()
            Me(Me.tableWorkRequestTB.safetyinstructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsequipmentNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.equipmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetequipmentNull()
            Me(Me.tableWorkRequestTB.equipmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsworktypeNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.worktypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetworktypeNull()
            Me(Me.tableWorkRequestTB.worktypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsworktodoNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.worktodoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetworktodoNull()
            Me(Me.tableWorkRequestTB.worktodoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscommentsNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcommentsNull()
            Me(Me.tableWorkRequestTB.commentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsschedulestartNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.schedulestartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetschedulestartNull()
            Me(Me.tableWorkRequestTB.schedulestartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsschedulendNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.schedulendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetschedulendNull()
            Me(Me.tableWorkRequestTB.schedulendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassignedtoNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.assignedtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassignedtoNull()
            Me(Me.tableWorkRequestTB.assignedtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsendtimeNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.endtimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetendtimeNull()
            Me(Me.tableWorkRequestTB.endtimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstarttimeNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.starttimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstarttimeNull()
            Me(Me.tableWorkRequestTB.starttimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresponsiblemanagerNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.responsiblemanagerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresponsiblemanagerNull()
            Me(Me.tableWorkRequestTB.responsiblemanagerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatecompletedNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.datecompletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatecompletedNull()
            Me(Me.tableWorkRequestTB.datecompletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscompletedbyNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.completedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcompletedbyNull()
            Me(Me.tableWorkRequestTB.completedbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimedownhrsNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.timedownhrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimedownhrsNull()
            Me(Me.tableWorkRequestTB.timedownhrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimdownminsNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.timdownminsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimdownminsNull()
            Me(Me.tableWorkRequestTB.timdownminsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmetervalueNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.metervalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmetervalueNull()
            Me(Me.tableWorkRequestTB.metervalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurrentstatusNull() As Boolean
            Return Me.IsNull(Me.tableWorkRequestTB.currentstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurrentstatusNull()
            Me(Me.tableWorkRequestTB.currentstatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WorkRequestTBRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WorkRequestTBRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As WorkRequestTBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As WorkRequestTBRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
