Option Strict Off
Option Explicit On

Partial Public Class msDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class safetymanagementRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property corrective() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.correctiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'corrective' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.correctiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property healthsafety() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.healthsafetyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'healthsafety' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.healthsafetyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property investigationby() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.investigationbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'investigationby' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.investigationbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.supervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supervisor' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.supervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property safetymanger() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.safetymangerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'safetymanger' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.safetymangerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property platmanger() As String
            Get
                Try 
                    Return CType(Me(Me.tablesafetymanagement.platmangerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'platmanger' in table 'safetymanagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesafetymanagement.platmangerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrefidNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.refidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrefidNull()
            Me(Me.tablesafetymanagement.refidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablesafetymanagement.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.sexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexNull()
            Me(Me.tablesafetymanagement.sexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsageNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetageNull()
            Me(Me.tablesafetymanagement.ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshiredateNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.hiredateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethiredateNull()
            Me(Me.tablesafetymanagement.hiredateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaccidenttypeNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.accidenttypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaccidenttypeNull()
            Me(Me.tablesafetymanagement.accidenttypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsworkstatusNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.workstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetworkstatusNull()
            Me(Me.tablesafetymanagement.workstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdamagenatureNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.damagenatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdamagenatureNull()
            Me(Me.tablesafetymanagement.damagenatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsequipmentdamageNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.equipmentdamageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetequipmentdamageNull()
            Me(Me.tablesafetymanagement.equipmentdamageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateofincidentNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.dateofincidentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateofincidentNull()
            Me(Me.tablesafetymanagement.dateofincidentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimeofincidentNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.timeofincidentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimeofincidentNull()
            Me(Me.tablesafetymanagement.timeofincidentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameofwitnessNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.nameofwitnessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameofwitnessNull()
            Me(Me.tablesafetymanagement.nameofwitnessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnatureofinjuriesNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.natureofinjuriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnatureofinjuriesNull()
            Me(Me.tablesafetymanagement.natureofinjuriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscostofdamageNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.costofdamageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcostofdamageNull()
            Me(Me.tablesafetymanagement.costofdamageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdamagelocationNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.damagelocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdamagelocationNull()
            Me(Me.tablesafetymanagement.damagelocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjobprocedureNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.jobprocedureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjobprocedureNull()
            Me(Me.tablesafetymanagement.jobprocedureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjobassignmentNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.jobassignmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjobassignmentNull()
            Me(Me.tablesafetymanagement.jobassignmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjobinstructionsNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.jobinstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjobinstructionsNull()
            Me(Me.tablesafetymanagement.jobinstructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsincidentdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.incidentdescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetincidentdescriptionNull()
            Me(Me.tablesafetymanagement.incidentdescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstreamentprovidedNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.treamentprovidedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettreamentprovidedNull()
            Me(Me.tablesafetymanagement.treamentprovidedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsriskNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.riskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetriskNull()
            Me(Me.tablesafetymanagement.riskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreccurencechanceNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.reccurencechanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreccurencechanceNull()
            Me(Me.tablesafetymanagement.reccurencechanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimmediatecauseNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.immediatecauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimmediatecauseNull()
            Me(Me.tablesafetymanagement.immediatecauseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbasiccauseNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.basiccauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbasiccauseNull()
            Me(Me.tablesafetymanagement.basiccauseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrootcauseNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.rootcauseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrootcauseNull()
            Me(Me.tablesafetymanagement.rootcauseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscorrectiveNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.correctiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcorrectiveNull()
            Me(Me.tablesafetymanagement.correctiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshealthsafetyNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.healthsafetyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethealthsafetyNull()
            Me(Me.tablesafetymanagement.healthsafetyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvestigationbyNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.investigationbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvestigationbyNull()
            Me(Me.tablesafetymanagement.investigationbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssupervisorNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.supervisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsupervisorNull()
            Me(Me.tablesafetymanagement.supervisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssafetymangerNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.safetymangerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsafetymangerNull()
            Me(Me.tablesafetymanagement.safetymangerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplatmangerNull() As Boolean
            Return Me.IsNull(Me.tablesafetymanagement.platmangerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplatmangerNull()
            Me(Me.tablesafetymanagement.platmangerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class witnessRow
        Inherits Global.System.Data.DataRow
        
        Private tablewitness As witnessDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablewitness = CType(Me.Table,witnessDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witnessreporttype() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witnessreporttypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witnessreporttype' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witnessreporttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witnessaccdescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witnessaccdescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witnessaccdescription' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witnessaccdescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witnesinjurystate() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witnesinjurystateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witnesinjurystate' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witnesinjurystateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witwhathappend() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witwhathappendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witwhathappend' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witwhathappendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witnessfirsthandview() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witnessfirsthandviewColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witnessfirsthandview' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witnessfirsthandviewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witsourceofinfo() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witsourceofinfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witsourceofinfo' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witsourceofinfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witdidthevictimquit() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witdidthevictimquitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witdidthevictimquit' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witdidthevictimquitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property harmingequipment() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.harmingequipmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'harmingequipment' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.harmingequipmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witname() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witname' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witjobtitle() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witjobtitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witjobtitle' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witjobtitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property witdatereported() As String
            Get
                Try 
                    Return CType(Me(Me.tablewitness.witdatereportedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'witdatereported' in table 'witness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablewitness.witdatereportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitnessreporttypeNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witnessreporttypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitnessreporttypeNull()
            Me(Me.tablewitness.witnessreporttypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitnessaccdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witnessaccdescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitnessaccdescriptionNull()
            Me(Me.tablewitness.witnessaccdescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitnesinjurystateNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witnesinjurystateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitnesinjurystateNull()
            Me(Me.tablewitness.witnesinjurystateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitwhathappendNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witwhathappendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitwhathappendNull()
            Me(Me.tablewitness.witwhathappendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitnessfirsthandviewNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witnessfirsthandviewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitnessfirsthandviewNull()
            Me(Me.tablewitness.witnessfirsthandviewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitsourceofinfoNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witsourceofinfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitsourceofinfoNull()
            Me(Me.tablewitness.witsourceofinfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitdidthevictimquitNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witdidthevictimquitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitdidthevictimquitNull()
            Me(Me.tablewitness.witdidthevictimquitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsharmingequipmentNull() As Boolean
            Return Me.IsNull(Me.tablewitness.harmingequipmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetharmingequipmentNull()
            Me(Me.tablewitness.harmingequipmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitnameNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitnameNull()
            Me(Me.tablewitness.witnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitjobtitleNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witjobtitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitjobtitleNull()
            Me(Me.tablewitness.witjobtitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswitdatereportedNull() As Boolean
            Return Me.IsNull(Me.tablewitness.witdatereportedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwitdatereportedNull()
            Me(Me.tablewitness.witdatereportedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class laborTBRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As laborTBRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As laborTBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As laborTBRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class partusedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As partusedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As partusedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As partusedRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class scheduleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As scheduleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As scheduleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As scheduleRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class safetymanagementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As safetymanagementRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As safetymanagementRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As safetymanagementRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class witnessRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As witnessRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As witnessRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As witnessRow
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
