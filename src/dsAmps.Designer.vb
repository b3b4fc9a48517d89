Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsAmps"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsAmps
    Inherits Global.System.Data.DataSet
    
    Private tableamps_edit As amps_editDataTable
    
    Private tableamps_edit_type As amps_edit_typeDataTable
    
    Private tableamps_edit_action As amps_edit_actionDataTable
    
    Private tableeob1 As eob1DataTable
    
    Private tableeob2 As eob2DataTable
    
    Private tableamps_option As amps_optionDataTable
    
    Private tablenote_category As note_categoryDataTable
    
    Private tablenote_subject As note_subjectDataTable
    
    Private tablenote_status As note_statusDataTable
    
    Private tablenote_priority As note_priorityDataTable
    
    Private tablenote_owner As note_ownerDataTable
    
    Private tablecr2_service_category As cr2_service_categoryDataTable
    
    Private tablecontract As contractDataTable
    
    Private relationFK_amps_edit_amps_edit_type As Global.System.Data.DataRelation
    
    Private relationFK_amps_edit_amps_edit_action As Global.System.Data.DataRelation
    
    Private relationeob1_amps_edit As Global.System.Data.DataRelation
    
    Private relationeob2_amps_edit As Global.System.Data.DataRelation
    
    Private relationnote_category_amps_option As Global.System.Data.DataRelation
    
    Private relationnote_subject_amps_option As Global.System.Data.DataRelation
    
    Private relationnote_status_amps_option As Global.System.Data.DataRelation
    
    Private relationnote_priority_amps_option As Global.System.Data.DataRelation
    
    Private relationnote_owner_amps_option As Global.System.Data.DataRelation
    
    Private relationcr2_service_category_amps_option As Global.System.Data.DataRelation
    
    Private relationnote_category_note_subject As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            If (Not (ds.Tables("amps_edit")) Is Nothing) Then
                MyBase.Tables.Add(New amps_editDataTable(ds.Tables("amps_edit")))
            End If
            If (Not (ds.Tables("amps_edit_type")) Is Nothing) Then
                MyBase.Tables.Add(New amps_edit_typeDataTable(ds.Tables("amps_edit_type")))
            End If
            If (Not (ds.Tables("amps_edit_action")) Is Nothing) Then
                MyBase.Tables.Add(New amps_edit_actionDataTable(ds.Tables("amps_edit_action")))
            End If
            If (Not (ds.Tables("eob1")) Is Nothing) Then
                MyBase.Tables.Add(New eob1DataTable(ds.Tables("eob1")))
            End If
            If (Not (ds.Tables("eob2")) Is Nothing) Then
                MyBase.Tables.Add(New eob2DataTable(ds.Tables("eob2")))
            End If
            If (Not (ds.Tables("amps_option")) Is Nothing) Then
                MyBase.Tables.Add(New amps_optionDataTable(ds.Tables("amps_option")))
            End If
            If (Not (ds.Tables("note_category")) Is Nothing) Then
                MyBase.Tables.Add(New note_categoryDataTable(ds.Tables("note_category")))
            End If
            If (Not (ds.Tables("note_subject")) Is Nothing) Then
                MyBase.Tables.Add(New note_subjectDataTable(ds.Tables("note_subject")))
            End If
            If (Not (ds.Tables("note_status")) Is Nothing) Then
                MyBase.Tables.Add(New note_statusDataTable(ds.Tables("note_status")))
            End If
            If (Not (ds.Tables("note_priority")) Is Nothing) Then
                MyBase.Tables.Add(New note_priorityDataTable(ds.Tables("note_priority")))
            End If
            If (Not (ds.Tables("note_owner")) Is Nothing) Then
                MyBase.Tables.Add(New note_ownerDataTable(ds.Tables("note_owner")))
            End If
            If (Not (ds.Tables("cr2_service_category")) Is Nothing) Then
                MyBase.Tables.Add(New cr2_service_categoryDataTable(ds.Tables("cr2_service_category")))
            End If
            If (Not (ds.Tables("contract")) Is Nothing) Then
                MyBase.Tables.Add(New contractDataTable(ds.Tables("contract")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property amps_edit() As amps_editDataTable
        Get
            Return Me.tableamps_edit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property amps_edit_type() As amps_edit_typeDataTable
        Get
            Return Me.tableamps_edit_type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property amps_edit_action() As amps_edit_actionDataTable
        Get
            Return Me.tableamps_edit_action
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property eob1() As eob1DataTable
        Get
            Return Me.tableeob1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property eob2() As eob2DataTable
        Get
            Return Me.tableeob2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property amps_option() As amps_optionDataTable
        Get
            Return Me.tableamps_option
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property note_category() As note_categoryDataTable
        Get
            Return Me.tablenote_category
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property note_subject() As note_subjectDataTable
        Get
            Return Me.tablenote_subject
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property note_status() As note_statusDataTable
        Get
            Return Me.tablenote_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property note_priority() As note_priorityDataTable
        Get
            Return Me.tablenote_priority
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property note_owner() As note_ownerDataTable
        Get
            Return Me.tablenote_owner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cr2_service_category() As cr2_service_categoryDataTable
        Get
            Return Me.tablecr2_service_category
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property contract() As contractDataTable
        Get
            Return Me.tablecontract
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAmps = CType(MyBase.Clone,dsAmps)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("amps_edit")) Is Nothing) Then
                MyBase.Tables.Add(New amps_editDataTable(ds.Tables("amps_edit")))
            End If
            If (Not (ds.Tables("amps_edit_type")) Is Nothing) Then
                MyBase.Tables.Add(New amps_edit_typeDataTable(ds.Tables("amps_edit_type")))
            End If
            If (Not (ds.Tables("amps_edit_action")) Is Nothing) Then
                MyBase.Tables.Add(New amps_edit_actionDataTable(ds.Tables("amps_edit_action")))
            End If
            If (Not (ds.Tables("eob1")) Is Nothing) Then
                MyBase.Tables.Add(New eob1DataTable(ds.Tables("eob1")))
            End If
            If (Not (ds.Tables("eob2")) Is Nothing) Then
                MyBase.Tables.Add(New eob2DataTable(ds.Tables("eob2")))
            End If
            If (Not (ds.Tables("amps_option")) Is Nothing) Then
                MyBase.Tables.Add(New amps_optionDataTable(ds.Tables("amps_option")))
            End If
            If (Not (ds.Tables("note_category")) Is Nothing) Then
                MyBase.Tables.Add(New note_categoryDataTable(ds.Tables("note_category")))
            End If
            If (Not (ds.Tables("note_subject")) Is Nothing) Then
                MyBase.Tables.Add(New note_subjectDataTable(ds.Tables("note_subject")))
            End If
            If (Not (ds.Tables("note_status")) Is Nothing) Then
                MyBase.Tables.Add(New note_statusDataTable(ds.Tables("note_status")))
            End If
            If (Not (ds.Tables("note_priority")) Is Nothing) Then
                MyBase.Tables.Add(New note_priorityDataTable(ds.Tables("note_priority")))
            End If
            If (Not (ds.Tables("note_owner")) Is Nothing) Then
                MyBase.Tables.Add(New note_ownerDataTable(ds.Tables("note_owner")))
            End If
            If (Not (ds.Tables("cr2_service_category")) Is Nothing) Then
                MyBase.Tables.Add(New cr2_service_categoryDataTable(ds.Tables("cr2_service_category")))
            End If
            If (Not (ds.Tables("contract")) Is Nothing) Then
                MyBase.Tables.Add(New contractDataTable(ds.Tables("contract")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableamps_edit = CType(MyBase.Tables("amps_edit"),amps_editDataTable)
        If (initTable = true) Then
            If (Not (Me.tableamps_edit) Is Nothing) Then
                Me.tableamps_edit.InitVars
            End If
        End If
        Me.tableamps_edit_type = CType(MyBase.Tables("amps_edit_type"),amps_edit_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableamps_edit_type) Is Nothing) Then
                Me.tableamps_edit_type.InitVars
            End If
        End If
        Me.tableamps_edit_action = CType(MyBase.Tables("amps_edit_action"),amps_edit_actionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableamps_edit_action) Is Nothing) Then
                Me.tableamps_edit_action.InitVars
            End If
        End If
        Me.tableeob1 = CType(MyBase.Tables("eob1"),eob1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableeob1) Is Nothing) Then
                Me.tableeob1.InitVars
            End If
        End If
        Me.tableeob2 = CType(MyBase.Tables("eob2"),eob2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableeob2) Is Nothing) Then
                Me.tableeob2.InitVars
            End If
        End If
        Me.tableamps_option = CType(MyBase.Tables("amps_option"),amps_optionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableamps_option) Is Nothing) Then
                Me.tableamps_option.InitVars
            End If
        End If
        Me.tablenote_category = CType(MyBase.Tables("note_category"),note_categoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenote_category) Is Nothing) Then
                Me.tablenote_category.InitVars
            End If
        End If
        Me.tablenote_subject = CType(MyBase.Tables("note_subject"),note_subjectDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenote_subject) Is Nothing) Then
                Me.tablenote_subject.InitVars
            End If
        End If
        Me.tablenote_status = CType(MyBase.Tables("note_status"),note_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenote_status) Is Nothing) Then
                Me.tablenote_status.InitVars
            End If
        End If
        Me.tablenote_priority = CType(MyBase.Tables("note_priority"),note_priorityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenote_priority) Is Nothing) Then
                Me.tablenote_priority.InitVars
            End If
        End If
        Me.tablenote_owner = CType(MyBase.Tables("note_owner"),note_ownerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenote_owner) Is Nothing) Then
                Me.tablenote_owner.InitVars
            End If
        End If
        Me.tablecr2_service_category = CType(MyBase.Tables("cr2_service_category"),cr2_service_categoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecr2_service_category) Is Nothing) Then
                Me.tablecr2_service_category.InitVars
            End If
        End If
        Me.tablecontract = CType(MyBase.Tables("contract"),contractDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecontract) Is Nothing) Then
                Me.tablecontract.InitVars
            End If
        End If
        Me.relationFK_amps_edit_amps_edit_type = Me.Relations("FK_amps_edit_amps_edit_type")
        Me.relationFK_amps_edit_amps_edit_action = Me.Relations("FK_amps_edit_amps_edit_action")
        Me.relationeob1_amps_edit = Me.Relations("eob1_amps_edit")
        Me.relationeob2_amps_edit = Me.Relations("eob2_amps_edit")
        Me.relationnote_category_amps_option = Me.Relations("note_category_amps_option")
        Me.relationnote_subject_amps_option = Me.Relations("note_subject_amps_option")
        Me.relationnote_status_amps_option = Me.Relations("note_status_amps_option")
        Me.relationnote_priority_amps_option = Me.Relations("note_priority_amps_option")
        Me.relationnote_owner_amps_option = Me.Relations("note_owner_amps_option")
        Me.relationcr2_service_category_amps_option = Me.Relations("cr2_service_category_amps_option")
        Me.relationnote_category_note_subject = Me.Relations("note_category_note_subject")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAmps"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAmps.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableamps_edit = New amps_editDataTable()
        MyBase.Tables.Add(Me.tableamps_edit)
        Me.tableamps_edit_type = New amps_edit_typeDataTable()
        MyBase.Tables.Add(Me.tableamps_edit_type)
        Me.tableamps_edit_action = New amps_edit_actionDataTable()
        MyBase.Tables.Add(Me.tableamps_edit_action)
        Me.tableeob1 = New eob1DataTable()
        MyBase.Tables.Add(Me.tableeob1)
        Me.tableeob2 = New eob2DataTable()
        MyBase.Tables.Add(Me.tableeob2)
        Me.tableamps_option = New amps_optionDataTable()
        MyBase.Tables.Add(Me.tableamps_option)
        Me.tablenote_category = New note_categoryDataTable()
        MyBase.Tables.Add(Me.tablenote_category)
        Me.tablenote_subject = New note_subjectDataTable()
        MyBase.Tables.Add(Me.tablenote_subject)
        Me.tablenote_status = New note_statusDataTable()
        MyBase.Tables.Add(Me.tablenote_status)
        Me.tablenote_priority = New note_priorityDataTable()
        MyBase.Tables.Add(Me.tablenote_priority)
        Me.tablenote_owner = New note_ownerDataTable()
        MyBase.Tables.Add(Me.tablenote_owner)
        Me.tablecr2_service_category = New cr2_service_categoryDataTable()
        MyBase.Tables.Add(Me.tablecr2_service_category)
        Me.tablecontract = New contractDataTable()
        MyBase.Tables.Add(Me.tablecontract)
        Me.relationFK_amps_edit_amps_edit_type = New Global.System.Data.DataRelation("FK_amps_edit_amps_edit_type", New Global.System.Data.DataColumn() {Me.tableamps_edit_type.amps_edit_type_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_edit.amps_edit_type_idColumn}, false)
        Me.Relations.Add(Me.relationFK_amps_edit_amps_edit_type)
        Me.relationFK_amps_edit_amps_edit_action = New Global.System.Data.DataRelation("FK_amps_edit_amps_edit_action", New Global.System.Data.DataColumn() {Me.tableamps_edit_action.amps_edit_action_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_edit.action_idColumn}, false)
        Me.Relations.Add(Me.relationFK_amps_edit_amps_edit_action)
        Me.relationeob1_amps_edit = New Global.System.Data.DataRelation("eob1_amps_edit", New Global.System.Data.DataColumn() {Me.tableeob1.eob_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_edit.eob_1_idColumn}, false)
        Me.Relations.Add(Me.relationeob1_amps_edit)
        Me.relationeob2_amps_edit = New Global.System.Data.DataRelation("eob2_amps_edit", New Global.System.Data.DataColumn() {Me.tableeob2.eob_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_edit.eob_2_idColumn}, false)
        Me.Relations.Add(Me.relationeob2_amps_edit)
        Me.relationnote_category_amps_option = New Global.System.Data.DataRelation("note_category_amps_option", New Global.System.Data.DataColumn() {Me.tablenote_category.note_category_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_option.note_category_idColumn}, false)
        Me.Relations.Add(Me.relationnote_category_amps_option)
        Me.relationnote_subject_amps_option = New Global.System.Data.DataRelation("note_subject_amps_option", New Global.System.Data.DataColumn() {Me.tablenote_subject.note_subject_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_option.note_subject_idColumn}, false)
        Me.Relations.Add(Me.relationnote_subject_amps_option)
        Me.relationnote_status_amps_option = New Global.System.Data.DataRelation("note_status_amps_option", New Global.System.Data.DataColumn() {Me.tablenote_status.note_status_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_option.note_status_idColumn}, false)
        Me.Relations.Add(Me.relationnote_status_amps_option)
        Me.relationnote_priority_amps_option = New Global.System.Data.DataRelation("note_priority_amps_option", New Global.System.Data.DataColumn() {Me.tablenote_priority.note_priority_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_option.note_priority_idColumn}, false)
        Me.Relations.Add(Me.relationnote_priority_amps_option)
        Me.relationnote_owner_amps_option = New Global.System.Data.DataRelation("note_owner_amps_option", New Global.System.Data.DataColumn() {Me.tablenote_owner.note_owner_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_option.note_owner_idColumn}, false)
        Me.Relations.Add(Me.relationnote_owner_amps_option)
        Me.relationcr2_service_category_amps_option = New Global.System.Data.DataRelation("cr2_service_category_amps_option", New Global.System.Data.DataColumn() {Me.tablecr2_service_category.cr2_service_category_idColumn}, New Global.System.Data.DataColumn() {Me.tableamps_option.service_category_idColumn}, false)
        Me.Relations.Add(Me.relationcr2_service_category_amps_option)
        Me.relationnote_category_note_subject = New Global.System.Data.DataRelation("note_category_note_subject", New Global.System.Data.DataColumn() {Me.tablenote_category.note_category_idColumn}, New Global.System.Data.DataColumn() {Me.tablenote_subject.note_category_idColumn}, false)
        Me.Relations.Add(Me.relationnote_category_note_subject)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeamps_edit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeamps_edit_type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeamps_edit_action() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeeob1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeeob2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeamps_option() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenote_category() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenote_subject() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenote_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenote_priority() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializenote_owner() As Boolean
        Return false
    End Function
    
End Class
