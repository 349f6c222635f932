Option Strict Off
Option Explicit On

Partial Public Class msDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class safetymanagementDataTable
        Inherits Global.System.Data.TypedTableBase(Of safetymanagementRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrefid = New Global.System.Data.DataColumn("refid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrefid)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnsex = New Global.System.Data.DataColumn("sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsex)
            Me.columnage = New Global.System.Data.DataColumn("age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage)
            Me.columnhiredate = New Global.System.Data.DataColumn("hiredate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhiredate)
            Me.columnaccidenttype = New Global.System.Data.DataColumn("accidenttype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccidenttype)
            Me.columnworkstatus = New Global.System.Data.DataColumn("workstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkstatus)
            Me.columndamagenature = New Global.System.Data.DataColumn("damagenature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndamagenature)
            Me.columnequipmentdamage = New Global.System.Data.DataColumn("equipmentdamage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnequipmentdamage)
            Me.columndateofincident = New Global.System.Data.DataColumn("dateofincident", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateofincident)
            Me.columntimeofincident = New Global.System.Data.DataColumn("timeofincident", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeofincident)
            Me.columnnameofwitness = New Global.System.Data.DataColumn("nameofwitness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnameofwitness)
            Me.columnnatureofinjuries = New Global.System.Data.DataColumn("natureofinjuries", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnatureofinjuries)
            Me.columncostofdamage = New Global.System.Data.DataColumn("costofdamage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncostofdamage)
            Me.columndamagelocation = New Global.System.Data.DataColumn("damagelocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndamagelocation)
            Me.columnjobprocedure = New Global.System.Data.DataColumn("jobprocedure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobprocedure)
            Me.columnjobassignment = New Global.System.Data.DataColumn("jobassignment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobassignment)
            Me.columnjobinstructions = New Global.System.Data.DataColumn("jobinstructions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjobinstructions)
            Me.columnincidentdescription = New Global.System.Data.DataColumn("incidentdescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincidentdescription)
            Me.columntreamentprovided = New Global.System.Data.DataColumn("treamentprovided", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntreamentprovided)
            Me.columnrisk = New Global.System.Data.DataColumn("risk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrisk)
            Me.columnreccurencechance = New Global.System.Data.DataColumn("reccurencechance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreccurencechance)
            Me.columnimmediatecause = New Global.System.Data.DataColumn("immediatecause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimmediatecause)
            Me.columnbasiccause = New Global.System.Data.DataColumn("basiccause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbasiccause)
            Me.columnrootcause = New Global.System.Data.DataColumn("rootcause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrootcause)
            Me.columncorrective = New Global.System.Data.DataColumn("corrective", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncorrective)
            Me.columnhealthsafety = New Global.System.Data.DataColumn("healthsafety", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhealthsafety)
            Me.columninvestigationby = New Global.System.Data.DataColumn("investigationby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvestigationby)
            Me.columnsupervisor = New Global.System.Data.DataColumn("supervisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupervisor)
            Me.columnsafetymanger = New Global.System.Data.DataColumn("safetymanger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsafetymanger)
            Me.columnplatmanger = New Global.System.Data.DataColumn("platmanger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplatmanger)
            Me.columnrefid.MaxLength = 2147483647
            Me.columnname.MaxLength = 2147483647
            Me.columnsex.MaxLength = 2147483647
            Me.columnage.MaxLength = 2147483647
            Me.columnhiredate.MaxLength = 2147483647
            Me.columnaccidenttype.MaxLength = 2147483647
            Me.columnworkstatus.MaxLength = 2147483647
            Me.columndamagenature.MaxLength = 2147483647
            Me.columnequipmentdamage.MaxLength = 2147483647
            Me.columndateofincident.MaxLength = 2147483647
            Me.columntimeofincident.MaxLength = 2147483647
            Me.columnnameofwitness.MaxLength = 2147483647
            Me.columnnatureofinjuries.MaxLength = 2147483647
            Me.columncostofdamage.MaxLength = 2147483647
            Me.columndamagelocation.MaxLength = 2147483647
            Me.columnjobprocedure.MaxLength = 2147483647
            Me.columnjobassignment.MaxLength = 2147483647
            Me.columnjobinstructions.MaxLength = 2147483647
            Me.columnincidentdescription.MaxLength = 2147483647
            Me.columntreamentprovided.MaxLength = 2147483647
            Me.columnrisk.MaxLength = 2147483647
            Me.columnreccurencechance.MaxLength = 2147483647
            Me.columnimmediatecause.MaxLength = 2147483647
            Me.columnbasiccause.MaxLength = 2147483647
            Me.columnrootcause.MaxLength = 2147483647
            Me.columncorrective.MaxLength = 2147483647
            Me.columnhealthsafety.MaxLength = 2147483647
            Me.columninvestigationby.MaxLength = 2147483647
            Me.columnsupervisor.MaxLength = 2147483647
            Me.columnsafetymanger.MaxLength = 2147483647
            Me.columnplatmanger.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsafetymanagementRow() As safetymanagementRow
            Return CType(Me.NewRow,safetymanagementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New safetymanagementRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(safetymanagementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent safetymanagementRowChanged(Me, New safetymanagementRowChangeEvent(CType(e.Row,safetymanagementRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent safetymanagementRowChanging(Me, New safetymanagementRowChangeEvent(CType(e.Row,safetymanagementRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent safetymanagementRowDeleted(Me, New safetymanagementRowChangeEvent(CType(e.Row,safetymanagementRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent safetymanagementRowDeleting(Me, New safetymanagementRowChangeEvent(CType(e.Row,safetymanagementRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesafetymanagementRow(ByVal row As safetymanagementRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "safetymanagementDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class witnessDataTable
        Inherits Global.System.Data.TypedTableBase(Of witnessRow)
        
        Private columnwitnessreporttype As Global.System.Data.DataColumn
        
        Private columnwitnessaccdescription As Global.System.Data.DataColumn
        
        Private columnwitnesinjurystate As Global.System.Data.DataColumn
        
        Private columnwitwhathappend As Global.System.Data.DataColumn
        
        Private columnwitnessfirsthandview As Global.System.Data.DataColumn
        
        Private columnwitsourceofinfo As Global.System.Data.DataColumn
        
        Private columnwitdidthevictimquit As Global.System.Data.DataColumn
        
        Private columnharmingequipment As Global.System.Data.DataColumn
        
        Private columnwitname As Global.System.Data.DataColumn
        
        Private columnwitjobtitle As Global.System.Data.DataColumn
        
        Private columnwitdatereported As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "witness"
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
        Public ReadOnly Property witnessreporttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitnessreporttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witnessaccdescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitnessaccdescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witnesinjurystateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitnesinjurystate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witwhathappendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitwhathappend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witnessfirsthandviewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitnessfirsthandview
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witsourceofinfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitsourceofinfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witdidthevictimquitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitdidthevictimquit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property harmingequipmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnharmingequipment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witjobtitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitjobtitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property witdatereportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwitdatereported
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As witnessRow
            Get
                Return CType(Me.Rows(index),witnessRow)
            End Get
        End Property
        
        Public Event witnessRowChanging As witnessRowChangeEventHandler
        
        Public Event witnessRowChanged As witnessRowChangeEventHandler
        
        Public Event witnessRowDeleting As witnessRowChangeEventHandler
        
        Public Event witnessRowDeleted As witnessRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddwitnessRow(ByVal row As witnessRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddwitnessRow(ByVal witnessreporttype As String, ByVal witnessaccdescription As String, ByVal witnesinjurystate As String, ByVal witwhathappend As String, ByVal witnessfirsthandview As String, ByVal witsourceofinfo As String, ByVal witdidthevictimquit As String, ByVal harmingequipment As String, ByVal witname As String, ByVal witjobtitle As String, ByVal witdatereported As String) As witnessRow
            Dim witnessRow As witnessRow = CType(Me.NewRow,witnessRow)
            Dim columnValuesArray() As Object = New Object() {witnessreporttype, witnessaccdescription, witnesinjurystate, witwhathappend, witnessfirsthandview, witsourceofinfo, witdidthevictimquit, harmingequipment, witname, witjobtitle, witdatereported}
            witnessRow.ItemArray = columnValuesArray
            Me.Rows.Add(witnessRow)
            Return witnessRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As witnessDataTable = CType(MyBase.Clone,witnessDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New witnessDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnwitnessreporttype = MyBase.Columns("witnessreporttype")
            Me.columnwitnessaccdescription = MyBase.Columns("witnessaccdescription")
            Me.columnwitnesinjurystate = MyBase.Columns("witnesinjurystate")
            Me.columnwitwhathappend = MyBase.Columns("witwhathappend")
            Me.columnwitnessfirsthandview = MyBase.Columns("witnessfirsthandview")
            Me.columnwitsourceofinfo = MyBase.Columns("witsourceofinfo")
            Me.columnwitdidthevictimquit = MyBase.Columns("witdidthevictimquit")
            Me.columnharmingequipment = MyBase.Columns("harmingequipment")
            Me.columnwitname = MyBase.Columns("witname")
            Me.columnwitjobtitle = MyBase.Columns("witjobtitle")
            Me.columnwitdatereported = MyBase.Columns("witdatereported")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnwitnessreporttype = New Global.System.Data.DataColumn("witnessreporttype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitnessreporttype)
            Me.columnwitnessaccdescription = New Global.System.Data.DataColumn("witnessaccdescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitnessaccdescription)
            Me.columnwitnesinjurystate = New Global.System.Data.DataColumn("witnesinjurystate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitnesinjurystate)
            Me.columnwitwhathappend = New Global.System.Data.DataColumn("witwhathappend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitwhathappend)
            Me.columnwitnessfirsthandview = New Global.System.Data.DataColumn("witnessfirsthandview", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitnessfirsthandview)
            Me.columnwitsourceofinfo = New Global.System.Data.DataColumn("witsourceofinfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitsourceofinfo)
            Me.columnwitdidthevictimquit = New Global.System.Data.DataColumn("witdidthevictimquit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitdidthevictimquit)
            Me.columnharmingequipment = New Global.System.Data.DataColumn("harmingequipment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnharmingequipment)
            Me.columnwitname = New Global.System.Data.DataColumn("witname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitname)
            Me.columnwitjobtitle = New Global.System.Data.DataColumn("witjobtitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitjobtitle)
            Me.columnwitdatereported = New Global.System.Data.DataColumn("witdatereported", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwitdatereported)
            Me.columnwitnessreporttype.MaxLength = 2147483647
            Me.columnwitnessaccdescription.MaxLength = 2147483647
            Me.columnwitnesinjurystate.MaxLength = 2147483647
            Me.columnwitwhathappend.MaxLength = 2147483647
            Me.columnwitnessfirsthandview.MaxLength = 2147483647
            Me.columnwitsourceofinfo.MaxLength = 2147483647
            Me.columnwitdidthevictimquit.MaxLength = 2147483647
            Me.columnharmingequipment.MaxLength = 2147483647
            Me.columnwitname.MaxLength = 2147483647
            Me.columnwitjobtitle.MaxLength = 2147483647
            Me.columnwitdatereported.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewwitnessRow() As witnessRow
            Return CType(Me.NewRow,witnessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New witnessRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(witnessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent witnessRowChanged(Me, New witnessRowChangeEvent(CType(e.Row,witnessRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent witnessRowChanging(Me, New witnessRowChangeEvent(CType(e.Row,witnessRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent witnessRowDeleted(Me, New witnessRowChangeEvent(CType(e.Row,witnessRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent witnessRowDeleting(Me, New witnessRowChangeEvent(CType(e.Row,witnessRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovewitnessRow(ByVal row As witnessRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
