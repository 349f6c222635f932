Option Strict Off
Option Explicit On

Partial Public Class msHRDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class contactRefinedRow
        Inherits Global.System.Data.DataRow
        
        Private tablecontactRefined As contactRefinedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property details() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.detailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'details' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.detailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ssn() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.ssnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssn' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.ssnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dob() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.dobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.dobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sex() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.sexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sex' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.sexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hiredate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.hiredateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hiredate' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.hiredateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payrate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.payrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payrate' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.payrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jobsecurity() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.jobsecurityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobsecurity' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.jobsecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property maritalstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.maritalstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maritalstatus' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.maritalstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emergencycontact() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.emergencycontactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emergencycontact' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.emergencycontactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emergencyrel() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.emergencyrelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emergencyrel' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.emergencyrelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emergencyphone() As String
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.emergencyphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emergencyphone' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.emergencyphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property picture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablecontactRefined.pictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'picture' in table 'contactRefined' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecontactRefined.pictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablecontactRefined.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspositionNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.positionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpositionNull()
            Me(Me.tablecontactRefined.positionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablecontactRefined.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tablecontactRefined.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateNull()
            Me(Me.tablecontactRefined.stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphoneNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphoneNull()
            Me(Me.tablecontactRefined.phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetailsNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.detailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetailsNull()
            Me(Me.tablecontactRefined.detailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailNull()
            Me(Me.tablecontactRefined.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsssnNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.ssnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetssnNull()
            Me(Me.tablecontactRefined.ssnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdobNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.dobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdobNull()
            Me(Me.tablecontactRefined.dobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.sexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexNull()
            Me(Me.tablecontactRefined.sexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshiredateNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.hiredateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethiredateNull()
            Me(Me.tablecontactRefined.hiredateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspayrateNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.payrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpayrateNull()
            Me(Me.tablecontactRefined.payrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjobsecurityNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.jobsecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjobsecurityNull()
            Me(Me.tablecontactRefined.jobsecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmaritalstatusNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.maritalstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmaritalstatusNull()
            Me(Me.tablecontactRefined.maritalstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemergencycontactNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.emergencycontactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemergencycontactNull()
            Me(Me.tablecontactRefined.emergencycontactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemergencyrelNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.emergencyrelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemergencyrelNull()
            Me(Me.tablecontactRefined.emergencyrelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemergencyphoneNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.emergencyphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemergencyphoneNull()
            Me(Me.tablecontactRefined.emergencyphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspictureNull() As Boolean
            Return Me.IsNull(Me.tablecontactRefined.pictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpictureNull()
            Me(Me.tablecontactRefined.pictureColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class healthRecordRow
        Inherits Global.System.Data.DataRow
        
        Private tablehealthRecord As healthRecordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehealthRecord = CType(Me.Table,healthRecordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property refid() As String
            Get
                Return CType(Me(Me.tablehealthRecord.refidColumn),String)
            End Get
            Set
                Me(Me.tablehealthRecord.refidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property healthstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.healthstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'healthstatus' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.healthstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disease1details() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.disease1detailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disease1details' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.disease1detailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property familyhealth() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.familyhealthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'familyhealth' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.familyhealthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property familymedicalhistory() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.familymedicalhistoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'familymedicalhistory' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.familymedicalhistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property immunity() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.immunityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'immunity' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.immunityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ears() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.earsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ears' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.earsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eyes() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.eyesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eyes' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.eyesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pharynx() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.pharynxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pharynx' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.pharynxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property teeth() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.teethColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'teeth' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.teethColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lynphaticglands() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.lynphaticglandsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lynphaticglands' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.lynphaticglandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skin() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.skinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'skin' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.skinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property circulatorysystem() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.circulatorysystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'circulatorysystem' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.circulatorysystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bloodpressure() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.bloodpressureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bloodpressure' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.bloodpressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property respiratorysystem() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.respiratorysystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'respiratorysystem' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.respiratorysystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abdomen() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.abdomenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abdomen' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.abdomenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property urine() As String
            Get
                Try 
                    Return CType(Me(Me.tablehealthRecord.urineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'urine' in table 'healthRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehealthRecord.urineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablehealthRecord.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablehealthRecord.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshealthstatusNull() As Boolean
            Return Me.IsNull(Me.tablehealthRecord.healthstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethealthstatusNull()
            Me(Me.tablehealthRecord.healthstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
