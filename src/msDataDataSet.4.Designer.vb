Partial Public Class msDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class scheduleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property completionNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.completionNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'completionNotes' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.completionNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property completedstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.completedstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'completedstatus' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.completedstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nextrun() As String
            Get
                Try 
                    Return CType(Me(Me.tableschedule.nextrunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nextrun' in table 'schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschedule.nextrunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskidNull() As Boolean
            Return Me.IsNull(Me.tableschedule.taskidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskidNull()
            Me(Me.tableschedule.taskidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstasktypeNull() As Boolean
            Return Me.IsNull(Me.tableschedule.tasktypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettasktypeNull()
            Me(Me.tableschedule.tasktypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaskpriorityNull() As Boolean
            Return Me.IsNull(Me.tableschedule.taskpriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaskpriorityNull()
            Me(Me.tableschedule.taskpriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonnel1Null() As Boolean
            Return Me.IsNull(Me.tableschedule.Personnel1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonnel1Null()
            Me(Me.tableschedule.Personnel1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispersonnel2Null() As Boolean
            Return Me.IsNull(Me.tableschedule.personnel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpersonnel2Null()
            Me(Me.tableschedule.personnel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonnel3Null() As Boolean
            Return Me.IsNull(Me.tableschedule.Personnel3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonnel3Null()
            Me(Me.tableschedule.Personnel3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsscheduledateNull() As Boolean
            Return Me.IsNull(Me.tableschedule.scheduledateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetscheduledateNull()
            Me(Me.tableschedule.scheduledateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsschedulestartNull() As Boolean
            Return Me.IsNull(Me.tableschedule.schedulestartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetschedulestartNull()
            Me(Me.tableschedule.schedulestartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsscheduleendNull() As Boolean
            Return Me.IsNull(Me.tableschedule.scheduleendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetscheduleendNull()
            Me(Me.tableschedule.scheduleendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstarttimeNull() As Boolean
            Return Me.IsNull(Me.tableschedule.starttimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstarttimeNull()
            Me(Me.tableschedule.starttimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsendtimeNull() As Boolean
            Return Me.IsNull(Me.tableschedule.endtimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetendtimeNull()
            Me(Me.tableschedule.endtimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrequestbyNull() As Boolean
            Return Me.IsNull(Me.tableschedule.requestbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrequestbyNull()
            Me(Me.tableschedule.requestbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestdowntimeNull() As Boolean
            Return Me.IsNull(Me.tableschedule.estdowntimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestdowntimeNull()
            Me(Me.tableschedule.estdowntimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrecurrencefreqNull() As Boolean
            Return Me.IsNull(Me.tableschedule.recurrencefreqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrecurrencefreqNull()
            Me(Me.tableschedule.recurrencefreqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreccurenceendsNull() As Boolean
            Return Me.IsNull(Me.tableschedule.reccurenceendsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreccurenceendsNull()
            Me(Me.tableschedule.reccurenceendsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclientNull() As Boolean
            Return Me.IsNull(Me.tableschedule.clientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclientNull()
            Me(Me.tableschedule.clientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclassificationNull() As Boolean
            Return Me.IsNull(Me.tableschedule.classificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclassificationNull()
            Me(Me.tableschedule.classificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinstructionsNull() As Boolean
            Return Me.IsNull(Me.tableschedule.instructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinstructionsNull()
            Me(Me.tableschedule.instructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssafetyinstructionsNull() As Boolean
            Return Me.IsNull(Me.tableschedule.safetyinstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsafetyinstructionsNull()
            Me(Me.tableschedule.safetyinstructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableschedule.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableschedule.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompletedateNull() As Boolean
            Return Me.IsNull(Me.tableschedule.CompletedateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompletedateNull()
            Me(Me.tableschedule.CompletedateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinspectedbyNull() As Boolean
            Return Me.IsNull(Me.tableschedule.inspectedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinspectedbyNull()
            Me(Me.tableschedule.inspectedbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimedownhrNull() As Boolean
            Return Me.IsNull(Me.tableschedule.timedownhrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimedownhrNull()
            Me(Me.tableschedule.timedownhrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimedownminNull() As Boolean
            Return Me.IsNull(Me.tableschedule.timedownminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimedownminNull()
            Me(Me.tableschedule.timedownminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmetervalueNull() As Boolean
            Return Me.IsNull(Me.tableschedule.metervalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmetervalueNull()
            Me(Me.tableschedule.metervalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscompletionNotesNull() As Boolean
            Return Me.IsNull(Me.tableschedule.completionNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcompletionNotesNull()
            Me(Me.tableschedule.completionNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscompletedstatusNull() As Boolean
            Return Me.IsNull(Me.tableschedule.completedstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcompletedstatusNull()
            Me(Me.tableschedule.completedstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnextrunNull() As Boolean
            Return Me.IsNull(Me.tableschedule.nextrunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnextrunNull()
            Me(Me.tableschedule.nextrunColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class safetymanagementRow
        Inherits Global.System.Data.DataRow
        
        Private tablesafetymanagement As safetymanagementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesafetymanagement = CType(Me.Table,safetymanagementDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property refid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.refidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'refid' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.refidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sex() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.sexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sex' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.sexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property age() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'age' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hiredate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.hiredateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hiredate' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.hiredateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property accidenttype() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.accidenttypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accidenttype' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.accidenttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property workstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.workstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'workstatus' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.workstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property damagenature() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.damagenatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'damagenature' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.damagenatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property equipmentdamage() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.equipmentdamageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'equipmentdamage' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.equipmentdamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateofincident() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.dateofincidentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateofincident' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.dateofincidentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property timeofincident() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.timeofincidentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timeofincident' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.timeofincidentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nameofwitness() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.nameofwitnessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nameofwitness' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.nameofwitnessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property natureofinjuries() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.natureofinjuriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'natureofinjuries' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.natureofinjuriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property costofdamage() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.costofdamageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'costofdamage' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.costofdamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property damagelocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.damagelocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'damagelocation' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.damagelocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jobprocedure() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.jobprocedureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobprocedure' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.jobprocedureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jobassignment() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.jobassignmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobassignment' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.jobassignmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jobinstructions() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.jobinstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobinstructions' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.jobinstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property incidentdescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.incidentdescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incidentdescription' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.incidentdescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property treamentprovided() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.treamentprovidedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'treamentprovided' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.treamentprovidedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property risk() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.riskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'risk' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.riskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reccurencechance() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.reccurencechanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reccurencechance' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.reccurencechanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property immediatecause() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.immediatecauseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'immediatecause' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.immediatecauseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property basiccause() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.basiccauseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'basiccause' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.basiccauseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rootcause() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.rootcauseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rootcause' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.rootcauseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
