Partial Public Class msDataDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class partusedDataTable
        Inherits Global.System.Data.TypedTableBase(Of partusedRow)
        
        Private columntaskid As Global.System.Data.DataColumn

        Private columndescription As Global.System.Data.DataColumn

        Private columnpartnumber As Global.System.Data.DataColumn

        Private columnqtyneeded As Global.System.Data.DataColumn

        Private columnqtyused As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "partused"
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
        Public ReadOnly Property taskidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaskid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property partnumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpartnumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property qtyneededColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtyneeded
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property qtyusedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtyused
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As partusedRow
            Get
                Return CType(Me.Rows(index),partusedRow)
            End Get
        End Property

        Public Event partusedRowChanging As partusedRowChangeEventHandler

        Public Event partusedRowChanged As partusedRowChangeEventHandler

        Public Event partusedRowDeleting As partusedRowChangeEventHandler

        Public Event partusedRowDeleted As partusedRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddpartusedRow(ByVal row As partusedRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddpartusedRow(ByVal taskid As String, ByVal description As String, ByVal partnumber As String, ByVal qtyneeded As String, ByVal qtyused As String) As partusedRow
            Dim rowpartusedRow As partusedRow = CType(Me.NewRow,partusedRow)
            Dim columnValuesArray() As Object = New Object() {taskid, description, partnumber, qtyneeded, qtyused}
            rowpartusedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpartusedRow)
            Return rowpartusedRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As partusedDataTable = CType(MyBase.Clone,partusedDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New partusedDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columntaskid = MyBase.Columns("taskid")
            Me.columndescription = MyBase.Columns("description")
            Me.columnpartnumber = MyBase.Columns("partnumber")
            Me.columnqtyneeded = MyBase.Columns("qtyneeded")
            Me.columnqtyused = MyBase.Columns("qtyused")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columntaskid = New Global.System.Data.DataColumn("taskid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaskid)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnpartnumber = New Global.System.Data.DataColumn("partnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpartnumber)
            Me.columnqtyneeded = New Global.System.Data.DataColumn("qtyneeded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtyneeded)
            Me.columnqtyused = New Global.System.Data.DataColumn("qtyused", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtyused)
            Me.columntaskid.MaxLength = 2147483647
            Me.columndescription.MaxLength = 2147483647
            Me.columnpartnumber.MaxLength = 2147483647
            Me.columnqtyneeded.MaxLength = 2147483647
            Me.columnqtyused.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewpartusedRow() As partusedRow
            Return CType(Me.NewRow,partusedRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New partusedRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(partusedRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent partusedRowChanged(Me, New partusedRowChangeEvent(CType(e.Row,partusedRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent partusedRowChanging(Me, New partusedRowChangeEvent(CType(e.Row,partusedRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent partusedRowDeleted(Me, New partusedRowChangeEvent(CType(e.Row,partusedRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent partusedRowDeleting(Me, New partusedRowChangeEvent(CType(e.Row,partusedRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovepartusedRow(ByVal row As partusedRow)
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
            attribute2.FixedValue = "partusedDataTable"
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
    Partial Public Class scheduleDataTable
        Inherits Global.System.Data.TypedTableBase(Of scheduleRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "schedule"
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
        Public ReadOnly Property taskidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaskid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tasktypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntasktype
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property taskpriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaskpriority
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Personnel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonnel1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property personnel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpersonnel2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Personnel3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonnel3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property scheduledateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnscheduledate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property schedulestartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschedulestart
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property scheduleendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnscheduleend
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property starttimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstarttime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property endtimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendtime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property requestbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrequestby
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property estdowntimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestdowntime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property recurrencefreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecurrencefreq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property reccurenceendsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreccurenceends
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property classificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclassification
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property instructionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninstructions
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property safetyinstructionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsafetyinstructions
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CompletedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletedate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property inspectedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninspectedby
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property timedownhrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimedownhr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property timedownminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimedownmin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property metervalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmetervalue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property completionNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompletionNotes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property completedstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompletedstatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nextrunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnextrun
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As scheduleRow
            Get
                Return CType(Me.Rows(index),scheduleRow)
            End Get
        End Property

        Public Event scheduleRowChanging As scheduleRowChangeEventHandler

        Public Event scheduleRowChanged As scheduleRowChangeEventHandler

        Public Event scheduleRowDeleting As scheduleRowChangeEventHandler

        Public Event scheduleRowDeleted As scheduleRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddscheduleRow(ByVal row As scheduleRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddscheduleRow( _
                    ByVal taskid As String,  _
                    ByVal tasktype As String,  _
                    ByVal taskpriority As String,  _
                    ByVal Personnel1 As String,  _
                    ByVal personnel2 As String,  _
                    ByVal Personnel3 As String,  _
                    ByVal scheduledate As String,  _
                    ByVal schedulestart As String,  _
                    ByVal scheduleend As String,  _
                    ByVal starttime As String,  _
                    ByVal endtime As String,  _
                    ByVal requestby As String,  _
                    ByVal estdowntime As String,  _
                    ByVal recurrencefreq As String,  _
                    ByVal reccurenceends As String,  _
                    ByVal client As String,  _
                    ByVal classification As String,  _
                    ByVal instructions As String,  _
                    ByVal safetyinstructions As String,  _
                    ByVal Comments As String,  _
                    ByVal Completedate As String,  _
                    ByVal inspectedby As String,  _
                    ByVal timedownhr As String,  _
                    ByVal timedownmin As String,  _
                    ByVal metervalue As String,  _
                    ByVal completionNotes As String,  _
                    ByVal completedstatus As String,  _
                    ByVal nextrun As String) As scheduleRow
            Dim rowscheduleRow As scheduleRow = CType(Me.NewRow,scheduleRow)
            Dim columnValuesArray() As Object = New Object() {taskid, tasktype, taskpriority, Personnel1, personnel2, Personnel3, scheduledate, schedulestart, scheduleend, starttime, endtime, requestby, estdowntime, recurrencefreq, reccurenceends, client, classification, instructions, safetyinstructions, Comments, Completedate, inspectedby, timedownhr, timedownmin, metervalue, completionNotes, completedstatus, nextrun}
            rowscheduleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowscheduleRow)
            Return rowscheduleRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As scheduleDataTable = CType(MyBase.Clone,scheduleDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New scheduleDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columntaskid = MyBase.Columns("taskid")
            Me.columntasktype = MyBase.Columns("tasktype")
            Me.columntaskpriority = MyBase.Columns("taskpriority")
            Me.columnPersonnel1 = MyBase.Columns("Personnel1")
            Me.columnpersonnel2 = MyBase.Columns("personnel2")
            Me.columnPersonnel3 = MyBase.Columns("Personnel3")
            Me.columnscheduledate = MyBase.Columns("scheduledate")
            Me.columnschedulestart = MyBase.Columns("schedulestart")
            Me.columnscheduleend = MyBase.Columns("scheduleend")
            Me.columnstarttime = MyBase.Columns("starttime")
            Me.columnendtime = MyBase.Columns("endtime")
            Me.columnrequestby = MyBase.Columns("requestby")
            Me.columnestdowntime = MyBase.Columns("estdowntime")
            Me.columnrecurrencefreq = MyBase.Columns("recurrencefreq")
            Me.columnreccurenceends = MyBase.Columns("reccurenceends")
            Me.columnclient = MyBase.Columns("client")
            Me.columnclassification = MyBase.Columns("classification")
            Me.columninstructions = MyBase.Columns("instructions")
            Me.columnsafetyinstructions = MyBase.Columns("safetyinstructions")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnCompletedate = MyBase.Columns("Completedate")
            Me.columninspectedby = MyBase.Columns("inspectedby")
            Me.columntimedownhr = MyBase.Columns("timedownhr")
            Me.columntimedownmin = MyBase.Columns("timedownmin")
            Me.columnmetervalue = MyBase.Columns("metervalue")
            Me.columncompletionNotes = MyBase.Columns("completionNotes")
            Me.columncompletedstatus = MyBase.Columns("completedstatus")
            Me.columnnextrun = MyBase.Columns("nextrun")
        End Sub

    End Class
    
End Class
