Option Strict Off
Option Explicit On

Partial Public Class dsAmps
    Inherits Global.System.Data.DataSet
    
    Partial Public Class amps_optionDataTable
        Inherits Global.System.Data.TypedTableBase(Of amps_optionRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event amps_optionRowChanged As amps_optionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event amps_optionRowDeleting As amps_optionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event amps_optionRowDeleted As amps_optionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addamps_optionRow(ByVal row As amps_optionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addamps_optionRow( _
                    ByVal username As String,  _
                    ByVal password As String,  _
                    ByVal pricing_info As Boolean,  _
                    ByVal create_udf As Boolean,  _
                    ByVal claim_udf As Boolean,  _
                    ByVal create_note As Boolean,  _
                    ByVal parentnote_categoryRowBynote_category_amps_option As note_categoryRow,  _
                    ByVal parentnote_subjectRowBynote_subject_amps_option As note_subjectRow,  _
                    ByVal parentnote_statusRowBynote_status_amps_option As note_statusRow,  _
                    ByVal parentnote_priorityRowBynote_priority_amps_option As note_priorityRow,  _
                    ByVal parentnote_ownerRowBynote_owner_amps_option As note_ownerRow,  _
                    ByVal create_episode As Boolean,  _
                    ByVal parentcr2_service_categoryRowBycr2_service_category_amps_option As cr2_service_categoryRow,  _
                    ByVal update_drg As Boolean,  _
                    ByVal drg_prefix As String,  _
                    ByVal hmo_claim As Boolean,  _
                    ByVal pass_thru As Boolean,  _
                    ByVal allow_termed As Boolean,  _
                    ByVal active As Boolean) As amps_optionRow
            Dim rowamps_optionRow As amps_optionRow = CType(Me.NewRow,amps_optionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, username, password, pricing_info, create_udf, claim_udf, create_note, Nothing, Nothing, Nothing, Nothing, Nothing, create_episode, Nothing, update_drg, drg_prefix, hmo_claim, pass_thru, allow_termed, active}
            If (Not (parentnote_categoryRowBynote_category_amps_option) Is Nothing) Then
                columnValuesArray(7) = parentnote_categoryRowBynote_category_amps_option(0)
            End If
            If (Not (parentnote_subjectRowBynote_subject_amps_option) Is Nothing) Then
                columnValuesArray(8) = parentnote_subjectRowBynote_subject_amps_option(0)
            End If
            If (Not (parentnote_statusRowBynote_status_amps_option) Is Nothing) Then
                columnValuesArray(9) = parentnote_statusRowBynote_status_amps_option(0)
            End If
            If (Not (parentnote_priorityRowBynote_priority_amps_option) Is Nothing) Then
                columnValuesArray(10) = parentnote_priorityRowBynote_priority_amps_option(0)
            End If
            If (Not (parentnote_ownerRowBynote_owner_amps_option) Is Nothing) Then
                columnValuesArray(11) = parentnote_ownerRowBynote_owner_amps_option(0)
            End If
            If (Not (parentcr2_service_categoryRowBycr2_service_category_amps_option) Is Nothing) Then
                columnValuesArray(13) = parentcr2_service_categoryRowBycr2_service_category_amps_option(0)
            End If
            rowamps_optionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowamps_optionRow)
            Return rowamps_optionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByamps_option_id(ByVal amps_option_id As Integer) As amps_optionRow
            Return CType(Me.Rows.Find(New Object() {amps_option_id}),amps_optionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As amps_optionDataTable = CType(MyBase.Clone,amps_optionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New amps_optionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnamps_option_id = MyBase.Columns("amps_option_id")
            Me.columnusername = MyBase.Columns("username")
            Me.columnpassword = MyBase.Columns("password")
            Me.columnpricing_info = MyBase.Columns("pricing_info")
            Me.columncreate_udf = MyBase.Columns("create_udf")
            Me.columnclaim_udf = MyBase.Columns("claim_udf")
            Me.columncreate_note = MyBase.Columns("create_note")
            Me.columnnote_category_id = MyBase.Columns("note_category_id")
            Me.columnnote_subject_id = MyBase.Columns("note_subject_id")
            Me.columnnote_status_id = MyBase.Columns("note_status_id")
            Me.columnnote_priority_id = MyBase.Columns("note_priority_id")
            Me.columnnote_owner_id = MyBase.Columns("note_owner_id")
            Me.columncreate_episode = MyBase.Columns("create_episode")
            Me.columnservice_category_id = MyBase.Columns("service_category_id")
            Me.columnupdate_drg = MyBase.Columns("update_drg")
            Me.columndrg_prefix = MyBase.Columns("drg_prefix")
            Me.columnhmo_claim = MyBase.Columns("hmo_claim")
            Me.columnpass_thru = MyBase.Columns("pass_thru")
            Me.columnallow_termed = MyBase.Columns("allow_termed")
            Me.columnactive = MyBase.Columns("active")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnamps_option_id = New Global.System.Data.DataColumn("amps_option_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamps_option_id)
            Me.columnusername = New Global.System.Data.DataColumn("username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.columnpricing_info = New Global.System.Data.DataColumn("pricing_info", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpricing_info)
            Me.columncreate_udf = New Global.System.Data.DataColumn("create_udf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreate_udf)
            Me.columnclaim_udf = New Global.System.Data.DataColumn("claim_udf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclaim_udf)
            Me.columncreate_note = New Global.System.Data.DataColumn("create_note", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreate_note)
            Me.columnnote_category_id = New Global.System.Data.DataColumn("note_category_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_category_id)
            Me.columnnote_subject_id = New Global.System.Data.DataColumn("note_subject_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_subject_id)
            Me.columnnote_status_id = New Global.System.Data.DataColumn("note_status_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_status_id)
            Me.columnnote_priority_id = New Global.System.Data.DataColumn("note_priority_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_priority_id)
            Me.columnnote_owner_id = New Global.System.Data.DataColumn("note_owner_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnote_owner_id)
            Me.columncreate_episode = New Global.System.Data.DataColumn("create_episode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreate_episode)
            Me.columnservice_category_id = New Global.System.Data.DataColumn("service_category_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservice_category_id)
            Me.columnupdate_drg = New Global.System.Data.DataColumn("update_drg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdate_drg)
            Me.columndrg_prefix = New Global.System.Data.DataColumn("drg_prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrg_prefix)
            Me.columnhmo_claim = New Global.System.Data.DataColumn("hmo_claim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhmo_claim)
            Me.columnpass_thru = New Global.System.Data.DataColumn("pass_thru", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_thru)
            Me.columnallow_termed = New Global.System.Data.DataColumn("allow_termed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnallow_termed)
            Me.columnactive = New Global.System.Data.DataColumn("active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnamps_option_id}, true))
            Me.columnamps_option_id.AutoIncrement = true
            Me.columnamps_option_id.AutoIncrementSeed = 1
            Me.columnamps_option_id.AllowDBNull = false
            Me.columnamps_option_id.ReadOnly = true
            Me.columnamps_option_id.Unique = true
            Me.columnusername.MaxLength = 50
            Me.columnpassword.MaxLength = 50
            Me.columnpricing_info.AllowDBNull = false
            Me.columnpricing_info.DefaultValue = false
            Me.columncreate_udf.AllowDBNull = false
            Me.columncreate_udf.DefaultValue = false
            Me.columnclaim_udf.AllowDBNull = false
            Me.columnclaim_udf.DefaultValue = false
            Me.columncreate_note.AllowDBNull = false
            Me.columncreate_note.DefaultValue = false
            Me.columnnote_category_id.DefaultValue = 0
            Me.columnnote_subject_id.DefaultValue = 0
            Me.columnnote_status_id.DefaultValue = 0
            Me.columnnote_priority_id.DefaultValue = 0
            Me.columnnote_owner_id.DefaultValue = 0
            Me.columncreate_episode.AllowDBNull = false
            Me.columncreate_episode.DefaultValue = false
            Me.columnservice_category_id.DefaultValue = 0
            Me.columnupdate_drg.AllowDBNull = false
            Me.columnupdate_drg.DefaultValue = false
            Me.columndrg_prefix.MaxLength = 10
            Me.columnhmo_claim.AllowDBNull = false
            Me.columnpass_thru.AllowDBNull = false
            Me.columnallow_termed.AllowDBNull = false
            Me.columnactive.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newamps_optionRow() As amps_optionRow
            Return CType(Me.NewRow,amps_optionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New amps_optionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(amps_optionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent amps_optionRowChanged(Me, New amps_optionRowChangeEvent(CType(e.Row,amps_optionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent amps_optionRowChanging(Me, New amps_optionRowChangeEvent(CType(e.Row,amps_optionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent amps_optionRowDeleted(Me, New amps_optionRowChangeEvent(CType(e.Row,amps_optionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent amps_optionRowDeleting(Me, New amps_optionRowChangeEvent(CType(e.Row,amps_optionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeamps_optionRow(ByVal row As amps_optionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAmps = New dsAmps()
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
            attribute2.FixedValue = "amps_optionDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class note_categoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of note_categoryRow)
        
        Private columnnote_category_id As Global.System.Data.DataColumn
        
        Private columnnote_category_ud As Global.System.Data.DataColumn
        
        Private columnactive As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "note_category"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property note_category_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnote_category_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property note_category_udColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnote_category_ud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property activeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As note_categoryRow
            Get
                Return CType(Me.Rows(index),note_categoryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event note_categoryRowChanging As note_categoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event note_categoryRowChanged As note_categoryRowChangeEventHandler
        
    End Class
    
End Class
