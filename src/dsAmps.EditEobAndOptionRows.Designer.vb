Partial Public Class dsAmps
    Inherits Global.System.Data.DataSet
    
    Partial Public Class amps_editRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property amps_edit_actionRow() As amps_edit_actionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_amps_edit_amps_edit_action")),amps_edit_actionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_amps_edit_amps_edit_action"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eob1Row() As eob1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("eob1_amps_edit")),eob1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("eob1_amps_edit"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eob2Row() As eob2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("eob2_amps_edit")),eob2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("eob2_amps_edit"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdispositionNull() As Boolean
            Return Me.IsNull(Me.tableamps_edit.dispositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdispositionNull()
            Me(Me.tableamps_edit.dispositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isaction_idNull() As Boolean
            Return Me.IsNull(Me.tableamps_edit.action_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setaction_idNull()
            Me(Me.tableamps_edit.action_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iseob_1_idNull() As Boolean
            Return Me.IsNull(Me.tableamps_edit.eob_1_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Seteob_1_idNull()
            Me(Me.tableamps_edit.eob_1_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iseob_2_idNull() As Boolean
            Return Me.IsNull(Me.tableamps_edit.eob_2_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Seteob_2_idNull()
            Me(Me.tableamps_edit.eob_2_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class amps_edit_typeRow
        Inherits Global.System.Data.DataRow
        
        Private tableamps_edit_type As amps_edit_typeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableamps_edit_type = CType(Me.Table,amps_edit_typeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property amps_edit_type_id() As Integer
            Get
                Return CType(Me(Me.tableamps_edit_type.amps_edit_type_idColumn),Integer)
            End Get
            Set
                Me(Me.tableamps_edit_type.amps_edit_type_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property amps_edit_type_ud() As String
            Get
                Try 
                    Return CType(Me(Me.tableamps_edit_type.amps_edit_type_udColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amps_edit_type_ud' in table 'amps_edit_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamps_edit_type.amps_edit_type_udColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isamps_edit_type_udNull() As Boolean
            Return Me.IsNull(Me.tableamps_edit_type.amps_edit_type_udColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setamps_edit_type_udNull()
            Me(Me.tableamps_edit_type.amps_edit_type_udColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Getamps_editRows() As amps_editRow()
            If (Me.Table.ChildRelations("FK_amps_edit_amps_edit_type") Is Nothing) Then
                Return New amps_editRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_amps_edit_amps_edit_type")),amps_editRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class amps_edit_actionRow
        Inherits Global.System.Data.DataRow
        
        Private tableamps_edit_action As amps_edit_actionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableamps_edit_action = CType(Me.Table,amps_edit_actionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property amps_edit_action_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableamps_edit_action.amps_edit_action_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amps_edit_action_id' in table 'amps_edit_action' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamps_edit_action.amps_edit_action_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property amps_edit_action_ud() As String
            Get
                Return CType(Me(Me.tableamps_edit_action.amps_edit_action_udColumn),String)
            End Get
            Set
                Me(Me.tableamps_edit_action.amps_edit_action_udColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isamps_edit_action_idNull() As Boolean
            Return Me.IsNull(Me.tableamps_edit_action.amps_edit_action_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setamps_edit_action_idNull()
            Me(Me.tableamps_edit_action.amps_edit_action_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Getamps_editRows() As amps_editRow()
            If (Me.Table.ChildRelations("FK_amps_edit_amps_edit_action") Is Nothing) Then
                Return New amps_editRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_amps_edit_amps_edit_action")),amps_editRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class eob1Row
        Inherits Global.System.Data.DataRow
        
        Private tableeob1 As eob1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeob1 = CType(Me.Table,eob1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eob_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeob1.eob_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eob_id' in table 'eob1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeob1.eob_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eob_ud() As String
            Get
                Return CType(Me(Me.tableeob1.eob_udColumn),String)
            End Get
            Set
                Me(Me.tableeob1.eob_udColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eob_nm() As String
            Get
                Try 
                    Return CType(Me(Me.tableeob1.eob_nmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eob_nm' in table 'eob1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeob1.eob_nmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iseob_idNull() As Boolean
            Return Me.IsNull(Me.tableeob1.eob_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Seteob_idNull()
            Me(Me.tableeob1.eob_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iseob_nmNull() As Boolean
            Return Me.IsNull(Me.tableeob1.eob_nmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Seteob_nmNull()
            Me(Me.tableeob1.eob_nmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Getamps_editRows() As amps_editRow()
            If (Me.Table.ChildRelations("eob1_amps_edit") Is Nothing) Then
                Return New amps_editRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("eob1_amps_edit")),amps_editRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class eob2Row
        Inherits Global.System.Data.DataRow
        
        Private tableeob2 As eob2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeob2 = CType(Me.Table,eob2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eob_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeob2.eob_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eob_id' in table 'eob2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeob2.eob_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eob_ud() As String
            Get
                Return CType(Me(Me.tableeob2.eob_udColumn),String)
            End Get
            Set
                Me(Me.tableeob2.eob_udColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eob_nm() As String
            Get
                Try 
                    Return CType(Me(Me.tableeob2.eob_nmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eob_nm' in table 'eob2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeob2.eob_nmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iseob_idNull() As Boolean
            Return Me.IsNull(Me.tableeob2.eob_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Seteob_idNull()
            Me(Me.tableeob2.eob_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iseob_nmNull() As Boolean
            Return Me.IsNull(Me.tableeob2.eob_nmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Seteob_nmNull()
            Me(Me.tableeob2.eob_nmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Getamps_editRows() As amps_editRow()
            If (Me.Table.ChildRelations("eob2_amps_edit") Is Nothing) Then
                Return New amps_editRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("eob2_amps_edit")),amps_editRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class amps_optionRow
        Inherits Global.System.Data.DataRow
        
        Private tableamps_option As amps_optionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableamps_option = CType(Me.Table,amps_optionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property amps_option_id() As Integer
            Get
                Return CType(Me(Me.tableamps_option.amps_option_idColumn),Integer)
            End Get
            Set
                Me(Me.tableamps_option.amps_option_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property username() As String
            Get
                Try 
                    Return CType(Me(Me.tableamps_option.usernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'amps_option' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamps_option.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property password() As String
            Get
                Try 
                    Return CType(Me(Me.tableamps_option.passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'password' in table 'amps_option' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamps_option.passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pricing_info() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.pricing_infoColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.pricing_infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property create_udf() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.create_udfColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.create_udfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property claim_udf() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.claim_udfColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.claim_udfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property create_note() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.create_noteColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.create_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property note_category_id() As Integer
            Get
                If Me.Isnote_category_idNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tableamps_option.note_category_idColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableamps_option.note_category_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property note_subject_id() As Integer
            Get
                If Me.Isnote_subject_idNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tableamps_option.note_subject_idColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableamps_option.note_subject_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property note_status_id() As Integer
            Get
                If Me.Isnote_status_idNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tableamps_option.note_status_idColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableamps_option.note_status_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property note_priority_id() As Integer
            Get
                If Me.Isnote_priority_idNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tableamps_option.note_priority_idColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableamps_option.note_priority_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property note_owner_id() As Integer
            Get
                If Me.Isnote_owner_idNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tableamps_option.note_owner_idColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableamps_option.note_owner_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property create_episode() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.create_episodeColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.create_episodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property service_category_id() As Integer
            Get
                If Me.Isservice_category_idNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tableamps_option.service_category_idColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableamps_option.service_category_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property update_drg() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.update_drgColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.update_drgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property drg_prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableamps_option.drg_prefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drg_prefix' in table 'amps_option' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableamps_option.drg_prefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property hmo_claim() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.hmo_claimColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.hmo_claimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pass_thru() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.pass_thruColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.pass_thruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property allow_termed() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.allow_termedColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.allow_termedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property active() As Boolean
            Get
                Return CType(Me(Me.tableamps_option.activeColumn),Boolean)
            End Get
            Set
                Me(Me.tableamps_option.activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property note_categoryRow() As note_categoryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("note_category_amps_option")),note_categoryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("note_category_amps_option"))
            End Set
        End Property
        
    End Class
    
End Class
