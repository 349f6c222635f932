Option Strict Off
Option Explicit On

Partial Public Class msDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class witnessDataTable
        Inherits Global.System.Data.TypedTableBase(Of witnessRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As msDataDataSet = New msDataDataSet()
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
            attribute2.FixedValue = "witnessDataTable"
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
    Public Class laborTBRow
        Inherits Global.System.Data.DataRow
        
        Private tablelaborTB As laborTBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelaborTB = CType(Me.Table,laborTBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskid() As String
            Get
                Try 
                    Return CType(Me(Me.tablelaborTB.taskidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskid' in table 'laborTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelaborTB.taskidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property refid() As String
            Get
                Try 
                    Return CType(Me(Me.tablelaborTB.refidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'refid' in table 'laborTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelaborTB.refidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablelaborTB.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'laborTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelaborTB.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property title() As String
            Get
                Try 
                    Return CType(Me(Me.tablelaborTB.titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'title' in table 'laborTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelaborTB.titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskidNull() As Boolean
            Return Me.IsNull(Me.tablelaborTB.taskidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskidNull()
            Me(Me.tablelaborTB.taskidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrefidNull() As Boolean
            Return Me.IsNull(Me.tablelaborTB.refidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrefidNull()
            Me(Me.tablelaborTB.refidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablelaborTB.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablelaborTB.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstitleNull() As Boolean
            Return Me.IsNull(Me.tablelaborTB.titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettitleNull()
            Me(Me.tablelaborTB.titleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class partusedRow
        Inherits Global.System.Data.DataRow
        
        Private tablepartused As partusedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepartused = CType(Me.Table,partusedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartused.taskidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskid' in table 'partused' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartused.taskidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartused.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'partused' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartused.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property partnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartused.partnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partnumber' in table 'partused' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartused.partnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtyneeded() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartused.qtyneededColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtyneeded' in table 'partused' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartused.qtyneededColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtyused() As String
            Get
                Try 
                    Return CType(Me(Me.tablepartused.qtyusedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qtyused' in table 'partused' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepartused.qtyusedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskidNull() As Boolean
            Return Me.IsNull(Me.tablepartused.taskidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskidNull()
            Me(Me.tablepartused.taskidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablepartused.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tablepartused.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspartnumberNull() As Boolean
            Return Me.IsNull(Me.tablepartused.partnumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpartnumberNull()
            Me(Me.tablepartused.partnumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyneededNull() As Boolean
            Return Me.IsNull(Me.tablepartused.qtyneededColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyneededNull()
            Me(Me.tablepartused.qtyneededColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtyusedNull() As Boolean
            Return Me.IsNull(Me.tablepartused.qtyusedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtyusedNull()
            Me(Me.tablepartused.qtyusedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class scheduleRow
        Inherits Global.System.Data.DataRow
        
        Private tableschedule As scheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschedule = CType(Me.Table,scheduleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskid() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.taskidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskid' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.taskidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tasktype() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.tasktypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tasktype' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.tasktypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taskpriority() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.taskpriorityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taskpriority' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.taskpriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Personnel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.Personnel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personnel1' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.Personnel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property personnel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.personnel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'personnel2' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.personnel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Personnel3() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.Personnel3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personnel3' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.Personnel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property scheduledate() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.scheduledateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scheduledate' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.scheduledateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property schedulestart() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.schedulestartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'schedulestart' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.schedulestartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property scheduleend() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.scheduleendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scheduleend' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.scheduleendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property starttime() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.starttimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'starttime' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.starttimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property endtime() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.endtimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endtime' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.endtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property requestby() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.requestbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'requestby' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.requestbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estdowntime() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.estdowntimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estdowntime' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.estdowntimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recurrencefreq() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.recurrencefreqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recurrencefreq' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.recurrencefreqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reccurenceends() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.reccurenceendsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reccurenceends' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.reccurenceendsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.clientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.clientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property classification() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.classificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'classification' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.classificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property instructions() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.instructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'instructions' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.instructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property safetyinstructions() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.safetyinstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'safetyinstructions' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.safetyinstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Completedate() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.CompletedateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Completedate' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.CompletedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inspectedby() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.inspectedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inspectedby' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.inspectedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property timedownhr() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.timedownhrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timedownhr' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.timedownhrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property timedownmin() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.timedownminColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timedownmin' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.timedownminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property metervalue() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.metervalueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'metervalue' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.metervalueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
