' Handles the main form's button, menu, combo box and data-source events: testing one claim
' through a chain of stored procedures, saving, exporting and importing the edit and option
' settings, copying grids to the clipboard, and tracking unsaved changes. The shared flag
' gblnChanges is set by the selection and CurrentItemChanged handlers and read by SaveOptions,
' which the Save menu and form closing both reach. The claim test runs in a fixed order (claim id,
' contract id, claim type and percent, the type's data procedure, then the test procedure), and
' each step feeds the next. Export writes lookup codes rather than ids, and import resolves those
' codes back to the ids of the current database.
Imports System.Data.SqlClient
Imports System.Windows
Imports System.Xml

Partial Public Class frmMain

    ''' <summary>
    ''' Runs one claim, entered by its claim_ud, through the test chain on gSql.Connection and shows
    ''' the built XML in txtTestXml and the test result in txtReturnXml. Each step catches and shows
    ''' its own exception, and later checks on the sentinel values below decide whether to go on.
    ''' </summary>
    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click
        ' Zero and the string "error" act as not-found sentinels: a step that fails leaves them
        ' unchanged, and the checks after each step test for them.
        Dim lngClaim As Integer = 0
        Dim lngContract As Integer = 0
        Dim strType As String = "error"
        Dim strPercent As String = "error"
        Dim strXml As String = ""
        
        'Get Claim Id 
        Dim sqlGetClaim As String = "SELECT claim_id FROM claim WHERE claim_ud = @claim_ud"
        Try
            Using cmd As New SqlClient.SqlCommand

                cmd.CommandText = sqlGetClaim
                cmd.CommandType = CommandType.Text
                cmd.Connection = gSql.Connection
                cmd.Parameters.AddWithValue("@claim_ud", txtTestClaimUd.Text)
                ' ExecuteScalar returns Nothing when no claim matches, and VB converts that to 0
                ' here, so a missing claim and a failed query both reach the not-found check
                ' below.
                lngClaim = cmd.ExecuteScalar

            End Using
        Catch ex As Exception
            MessageBox.Show("Error getting claim_id from claim_ud" & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        If lngClaim = 0 Then
            MessageBox.Show("Claim Id " & txtTestClaimUd.Text & " not found.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Get Contract Id
        Dim sqlGetContract As String = "SELECT ct.contract_id" & _
                                       " FROM claim c" & _
                                       " JOIN provider p ON p.provider_id = c.provider_id" & _
                                       " LEFT JOIN (provider_id_map pim" & _
                                       " JOIN provider_contract_assign pca ON pca.provider_id_map_id = pim.provider_id_map_id)" & _
                                       " ON pim.provider_id = p.provider_id" & _
                                       " AND c.last_to_service_date BETWEEN pca.eff_from AND ISNULL(pca.eff_thru, '29991231')" & _
                                       " LEFT JOIN (provider_network pn" & _
                                       " JOIN network n ON n.network_id = pn.network_id " & _
                                       " JOIN provider_contract_assign npca ON npca.network_id = n.network_id)" & _
                                       " ON pn.provider_id = p.provider_id" & _
                                       " AND c.last_to_service_date BETWEEN npca.eff_from AND ISNULL(npca.eff_thru, '29991231')" & _
                                       "JOIN contract ct ON ct.contract_id = ISNULL(pca.contract_id, npca.contract_id)" & _
                                       " WHERE ct.use_allowed_amount = 1" & _
                                       " AND ct.use_&type&_pricing = 1" & _
                                       " AND claim_id = &claim&;"
        ' The contract query is a template: &type& selects the use_inpatient_pricing or
        ' use_outpatient_pricing column and &claim& the claim id. ISNULL prefers a provider-level
        ' assignment and falls back to a network assignment, each counted only when the claim's
        ' last_to_service_date lies in its effective range, with a null eff_thru given a far upper
        ' bound.
        Try
            Using cmd As New SqlClient.SqlCommand
                ' Example: claim id 1234 gives "AND ct.use_inpatient_pricing = 1 AND claim_id =
                ' 1234;". If no contract qualifies, lngContract stays 0 and is still passed to the
                ' type procedure.
                cmd.CommandText = sqlGetContract.Replace("&type&", "inpatient").Replace("&claim&", lngClaim.ToString)
                cmd.CommandType = CommandType.Text
                cmd.Connection = gSql.Connection
                lngContract = cmd.ExecuteScalar
            End Using
        Catch ex As Exception
            MessageBox.Show("Error getting contract_id from claim_ud" & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


        'Determine Claim Type
        Try
            ' amps_inpt_type returns the claim type through @type (at most 5 characters) and the
            ' payment percent through @percent, which is kept as text and passed unchanged to the
            ' data procedure.
            Using cmd As New SqlClient.SqlCommand
                cmd.CommandText = "amps_inpt_type"
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Connection = gSql.Connection
                cmd.Parameters.Add("@claim_id", SqlDbType.Int)
                cmd.Parameters.Add("@contract_id", SqlDbType.Int)
                cmd.Parameters.Add("@type", SqlDbType.VarChar, 5).Direction = ParameterDirection.Output
                cmd.Parameters.Add("@percent", SqlDbType.VarChar, 30).Direction = ParameterDirection.Output
                cmd.Parameters("@claim_id").Value = lngClaim
                cmd.Parameters("@contract_id").Value = lngContract
                cmd.ExecuteNonQuery()
                strType = cmd.Parameters("@type").Value
                strPercent = cmd.Parameters("@percent").Value.ToString
            End Using
        Catch ex As Exception
            MessageBox.Show("Error executing amps_inpt_type" & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        ' strType is still "error" when the inpatient step failed or returned that value; the
        ' claim is then retried as outpatient, with the contract looked up again under
        ' use_outpatient_pricing and lngContract replaced.
        If strType = "error" Then
            Try
                Using cmd As New SqlClient.SqlCommand
                    cmd.CommandText = sqlGetContract.Replace("&type&", "outpatient").Replace("&claim&", lngClaim.ToString)
                    cmd.CommandType = CommandType.Text
                    cmd.Connection = gSql.Connection
                    lngContract = cmd.ExecuteScalar
                End Using
            Catch ex As Exception
                MessageBox.Show("Error getting contract_id from claim_ud" & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Try
                Using cmd As New SqlClient.SqlCommand
                    cmd.CommandText = "amps_outpt_type"
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Connection = gSql.Connection
                    cmd.Parameters.Add("@claim_id", SqlDbType.Int)
                    cmd.Parameters.Add("@contract_id", SqlDbType.Int)
                    cmd.Parameters.Add("@type", SqlDbType.VarChar, 5).Direction = ParameterDirection.Output
                    cmd.Parameters.Add("@percent", SqlDbType.VarChar, 30).Direction = ParameterDirection.Output
                    cmd.Parameters("@claim_id").Value = lngClaim
                    cmd.Parameters("@contract_id").Value = lngContract
                    cmd.ExecuteNonQuery()
                    strType = cmd.Parameters("@type").Value
                    strPercent = cmd.Parameters("@percent").Value.ToString
                End Using
            Catch ex As Exception
                MessageBox.Show("Error executing amps_outpt_type" & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        End If

        ' Reached only when both type steps left strType at "error".
        If strType = "error" Then
            MessageBox.Show("Claim Type cannot be determined.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Get Claim Data 
        Dim procAmps As String = ""
        ' Maps the type code to the procedure that builds the claim's XML; apc, for example, uses
        ' amps_outpt_get. A code outside this list leaves procAmps empty, so the call below fails,
        ' its error is shown, strXml stays empty and the "Claim Data not found" message follows.
        Select Case strType
            Case "apc"
                procAmps = "amps_outpt_get"
            Case "asc"
                procAmps = "amps_asc_get"
            Case "esrd"
                procAmps = "amps_esrd_get"
            Case "hha"
                procAmps = "amps_hha_get"
            Case "inpt"
                procAmps = "amps_inpt_get"
            Case "ltch"
                procAmps = "amps_ltch_get"
            Case "psy"
                procAmps = "amps_psy_get"
            Case "rhb"
                procAmps = "amps_rhb_get"
            Case "snf"
                procAmps = "amps_snf_get"
        End Select
        Try
            Using cmd As New SqlClient.SqlCommand
                cmd.CommandText = procAmps
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Connection = gSql.Connection
                cmd.Parameters.AddWithValue("@claim_id", lngClaim)
                cmd.Parameters.AddWithValue("@payment_percent", strPercent)
                ' @Output carries the XML built for the claim; it is shown as-is in txtTestXml and
                ' then used as the test input.
                cmd.Parameters.Add("@Output", SqlDbType.Xml).Direction = ParameterDirection.Output
                cmd.ExecuteNonQuery()
                strXml = cmd.Parameters("@Output").Value
                txtTestXml.Text = strXml
            End Using
        Catch ex As Exception
            MessageBox.Show("Error executing " & procAmps & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'Test Claim via API 
        If strXml.Length > 0 Then
            Try
                Using cmd As New SqlClient.SqlCommand
                    cmd.CommandText = "usp_adj_clr_api_test"
                    cmd.CommandType = CommandType.StoredProcedure
                    ' CommandTimeout is in seconds, so this call may take up to 100 minutes, and
                    ' the form stays unresponsive meanwhile because the handler runs on the UI
                    ' thread.
                    cmd.CommandTimeout = 6000
                    cmd.Connection = gSql.Connection
                    cmd.Parameters.Add("@xmlInput", SqlDbType.Xml)
                    cmd.Parameters.Add("@xmlOutput", SqlDbType.Xml).Direction = ParameterDirection.Output
                    cmd.Parameters("@xmlInput").Value = strXml
                    cmd.ExecuteNonQuery()
                    txtReturnXml.Text = cmd.Parameters("@xmlOutput").Value.ToString
                End Using
            Catch ex As Exception
                MessageBox.Show("Error executing usp_adj_clr_api_test" & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("Claim Data not found.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Commits pending control and grid edits, then writes the edit table and the option table
    ''' through their table adapters. Nothing happens unless gblnChanges is set; with ask True the
    ''' user must confirm first.
    ''' </summary>
    Private Sub SaveOptions(ask As Boolean)

        Try

            If gblnChanges Then
                Dim blnProceed As Boolean = False

                If ask Then
                    If MessageBox.Show("Save Config and Edits?", "SAVE", MessageBoxButtons.YesNo) = DialogResult.Yes Then blnProceed = True
                Else
                    blnProceed = True
                End If

                If blnProceed Then
                    ' Every bound control, the focused one too, pushes its value into its row.
                    Me.ValidateChildren()

                    ' Each grid's EndEdit commits the cell being edited to its row before the
                    ' BindingSource's EndEdit commits that row; in the reverse order the last cell
                    ' could stay uncommitted. The single Update that follows sends every changed
                    ' row of dsAmps.amps_edit.
                    dgApcEdit.EndEdit()
                    bsEditApc.EndEdit()
                    dgAscEdit.EndEdit()
                    bsEditAsc.EndEdit()
                    dgEsrdEdit.EndEdit()
                    bsEditEsrd.EndEdit()
                    dgHhaEdit.EndEdit()
                    bsEditHha.EndEdit()
                    dgDrgEdit.EndEdit()
                    bsEditDrg.EndEdit()
                    dgLtchEdit.EndEdit()
                    bsEditLtch.EndEdit()
                    dgPsychEdit.EndEdit()
                    bsEditPsych.EndEdit()
                    dgRehabEdit.EndEdit()
                    bsEditRehab.EndEdit()
                    dgSnfEdit.EndEdit()
                    bsEditSnf.EndEdit()

                    ' If this Update throws, the option sources are neither committed nor saved
                    ' and gblnChanges stays True, because the catch skips the reset below.
                    Ta_amps_edit.Update(dsAmps.amps_edit)

                    bs_note_category.EndEdit()
                    bs_note_owner.EndEdit()
                    bs_note_priority.EndEdit()
                    bs_note_status.EndEdit()
                    bs_note_subject.EndEdit()
                    bs_amps_option.EndEdit()

                    Ta_amps_option.Update(dsAmps.amps_option)

                End If

                ' The flag is cleared even when the user answers No, so declined changes are not
                ' offered again at close.
                gblnChanges = False

            End If

        Catch ex As Exception
            MessageBox.Show("Error saving changes:" & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' With an open connection the user confirms the exit first, and answering No cancels the close
    ''' before anything is saved. Without an open connection no confirmation is asked, but
    ''' SaveOptions still runs.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As Forms.FormClosingEventArgs) Handles Me.FormClosing

        If gSql.Connection IsNot Nothing Then
            If gSql.Connection.State = ConnectionState.Open Then

                Try
                    If MessageBox.Show("Are you sure you wish to Exit " & My.Application.Info.ProductName & "?", "Exit", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
                        e.Cancel = True
                        Exit Sub
                    End If

                Catch ex As Exception

                End Try

            End If
        End If

        ' Runs with ask True, so pending changes are offered for saving once more before the form
        ' closes.
        SaveOptions(True)

    End Sub

    ''' <summary>
    ''' Keeps the subject list in step with the category: choosing category 7 sets
    ''' bs_note_subject.Filter to "note_category_id = 7", so only that category's subjects are
    ''' listed.
    ''' </summary>
    Private Sub cboNoteCategory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboNoteCategory.SelectedIndexChanged

        gblnChanges = True
        If cboNoteCategory.SelectedItem Is Nothing = False Then
            Dim drv As DataRowView = CType(cboNoteCategory.SelectedItem, DataRowView)

            If drv Is Nothing Then
                bs_note_subject.Filter = "note_category_id = 0"
                Exit Sub
            End If

            bs_note_subject.Filter = "note_category_id = " & drv.Row.Item("note_category_id").ToString

        End If

    End Sub

    ''' <summary>
    ''' Choosing a note owner, priority, status, subject or service category marks the settings
    ''' as changed.
    ''' </summary>
    Private Sub cboNoteOptions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboNoteOwner.SelectedIndexChanged, cboNotePriority.SelectedIndexChanged, cboNoteStatus.SelectedIndexChanged, cboNoteSubject.SelectedIndexChanged, cboServiceCategory.SelectedIndexChanged
        gblnChanges = True
    End Sub

    ''' <summary>
    ''' A change in a Config text box or check box marks the settings as changed. Under Mono the
    ''' option BindingSource raises CurrentItemChanged for its row only once, at loading.
    ''' </summary>
    Private Sub txtChkOptions_Changed(sender As Object, e As EventArgs) Handles txtUsername.TextChanged, txtPassword.TextChanged, txtDrgPrefix.TextChanged, chkCreateUdf.CheckedChanged, chkClaimUdf.CheckedChanged, chkCreateNote.CheckedChanged, chkCreateEpisode.CheckedChanged, chkUpdateDrg.CheckedChanged, chkHmoClaim.CheckedChanged
        gblnChanges = True
    End Sub

    Private Sub menuAbout_Click(sender As Object, e As EventArgs) Handles menuAbout.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub menuDebug_Click(sender As Object, e As EventArgs) Handles menuDebug.Click
        ' The Contains check keeps repeated clicks from adding the test tab twice.
        If tabMain.TabPages.Contains(tabTest) = False Then
            tabMain.TabPages.Add(tabTest)
        End If
    End Sub

    Private Sub menuConnect_Click(sender As Object, e As EventArgs) Handles menuConnect.Click
        ' Reconnecting hides the form, empties what the last connection loaded and runs the load
        ' logic again.
        Me.Visible = False
        dsAmps.Clear()
        dsCheck.Clear()
        dsLog.Clear()
        frmMain_Load(sender, e)
    End Sub

    Private Sub menuSave_Click(sender As Object, e As EventArgs) Handles menuSave.Click
        ' Saves without a prompt, but still only when gblnChanges is set.
        SaveOptions(False)
    End Sub

    Private Sub menuExit_Click(sender As Object, e As EventArgs) Handles menuExit.Click
        ' Close raises FormClosing, so exiting from the menu gets the same confirmation and save
        ' prompt as closing the window.
        Me.Close()
    End Sub

    Private Sub menuGalnoRioManual_Click(sender As Object, e As EventArgs) Handles menuGalnoRioDoc.Click

        Try
            ' Opens the path with the program the system associates with it; on failure the path
            ' is shown so the user can open it by hand.
            Process.Start(gstrDocPath)
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked." & vbCrLf & vbCrLf & gstrDocPath, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the current edits and options to an XML file chosen by the user. Both queries replace
    ''' internal ids with _ud codes through LEFT JOINs, so a code is null where no id was set, and
    ''' ImportToolStripMenuItem_Click turns the codes back into ids.
    ''' </summary>
    Private Sub ExportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToolStripMenuItem.Click

        ' The table names amps_edit and amps_option become the XML element names, and import looks
        ' the tables up by these same names.
        Dim ds As New DataSet("Amps.PCM")
        Dim dtEdits As New DataTable("amps_edit")
        Dim dtOption As New DataTable("amps_option")
        Dim strSql As String

        ds.Tables.Add(dtEdits)

        strSql = "SELECT amps_edit_type_id, code_ud, action_id, e1.eob_ud as eob_1_ud, e2.eob_ud as eob_2_ud" & _
                 " FROM amps_edit ae" & _
                 " LEFT JOIN eob e1 ON e1.eob_id = ae.eob_1_id" & _
                 " LEFT JOIN eob e2 ON e2.eob_id = ae.eob_2_id"
        ' Both queries run before the save dialog opens, so they are executed even when the user
        ' cancels.
        Dim cmdEdits As New SqlCommand(strSql, gSql.cnnPlexis)
        dtEdits.Load(cmdEdits.ExecuteReader)

        ds.Tables.Add(dtOption)
        strSql = "SELECT ao.username,[password],pricing_info,create_udf,claim_udf,create_note,note_category_ud,note_subject_ud," & _
     "note_status_ud,note_priority_ud,note_owner_ud,create_episode,cr2_service_category_ud,update_drg,drg_prefix,hmo_claim,pass_thru,allow_termed,ao.active" & _
     " FROM amps_option ao" & _
     " LEFT JOIN note_category nc ON nc.note_category_id = ao.note_category_id" & _
     " LEFT JOIN note_subject ns ON ns.note_subject_id = ao.note_subject_id" & _
     " LEFT JOIN note_status nt ON nt.note_status_id = ao.note_status_id" & _
     " LEFT JOIN note_priority np ON np.note_priority_id = ao.note_priority_id" & _
     " LEFT JOIN note_owner no ON no.note_owner_id = ao.note_owner_id" & _
     " LEFT JOIN cr2_service_category sc ON sc.cr2_service_category_id = ao.service_category_id;"
        cmdEdits = New SqlCommand(strSql, gSql.cnnPlexis)
        dtOption.Load(cmdEdits.ExecuteReader)

        Dim dlgSave As New SaveFileDialog
        dlgSave.Title = "Export Edits"
        dlgSave.DefaultExt = ".xml"
        dlgSave.Filter = "Xml Files|*.xml"

        If dlgSave.ShowDialog = DialogResult.OK Then
            ds.WriteXml(dlgSave.FileName)
        End If

    End Sub

    ''' <summary>
    ''' Renders a row value as a SQL bit literal for the import statements: True gives "1", False
    ''' "0", and DBNull or a column missing from the file gives "NULL". Values read back from the
    ''' file arrive as text such as "true", which CBool converts.
    ''' </summary>
    Private Function sqlBitFormat(dr As DataRow, col As String) As String
        ' Note IIf() returns type Object

        If dr.Table.Columns.Contains(col) Then
            If IsDBNull(dr(col)) Then Return "NULL"
            Return IIf(CBool(dr(col)), 1, 0)
        Else
            Return "NULL"
        End If

    End Function

    ''' <summary>
    ''' Renders an integer literal, for example "42" read from the file gives 42, or "NULL" for
    ''' DBNull or a missing column.
    ''' </summary>
    Private Function sqlIntegerFormat(dr As DataRow, col As String) As String
        If dr.Table.Columns.Contains(col) Then
            If IsDBNull(dr(col)) Then Return "NULL"
            Return CLng(dr(col)).ToString
        Else
            Return "NULL"
        End If

    End Function

    ''' <summary>
    ''' Renders a quoted SQL string literal with embedded quotes doubled, so O'Neil becomes
    ''' 'O''Neil'. DBNull or a missing column gives NULL, and under SQL Server's default null
    ''' comparison "ud = NULL" matches no row, so the joined id comes out NULL.
    ''' </summary>
    Private Function sqlStringFormat(dr As DataRow, col As String) As String
        ' Note IIf() returns type Object

        If dr.Table.Columns.Contains(col) Then
            Return IIf(IsDBNull(dr(col)), "NULL", "'" & dr(col).ToString.Replace("'", "''") & "'")
        Else
            Return "NULL"
        End If

    End Function

    ''' <summary>
    ''' Applies an exported file to existing rows only: every statement is an UPDATE, so edits or
    ''' users absent from the database are not added. Codes in the file are resolved back to ids
    ''' through LEFT JOINs on the lookup tables, and the tables are reloaded at the end.
    ''' </summary>
    Private Sub ImportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportToolStripMenuItem.Click

        Dim dlgOpen As New OpenFileDialog
        dlgOpen.Title = "Import Edits"
        dlgOpen.DefaultExt = ".xml"
        dlgOpen.Filter = "Xml Files|*.xml"

        If dlgOpen.ShowDialog = DialogResult.OK Then

            Dim dsImport As New DataSet("Amps.PCM")
            dsImport.ReadXml(dlgOpen.FileName)
            Dim dtEdits As DataTable = dsImport.Tables("amps_edit")
            ' A file exported while amps_edit was empty holds no edits table, and imports no edits.
            If dtEdits Is Nothing Then dtEdits = New DataTable("amps_edit")

            ' Adding the eob columns lets a file without them import; their values are DBNull, so
            ' the formatter gives NULL and the eob ids are cleared.
            If dtEdits.Columns.Contains("eob_1_ud") = False Then
                dtEdits.Columns.Add("eob_1_ud", GetType(String))
            End If

            If dtEdits.Columns.Contains("eob_2_ud") = False Then
                dtEdits.Columns.Add("eob_2_ud", GetType(String))
            End If

            For Each dr As DataRow In dtEdits.Rows

                ' A row is matched on amps_edit_type_id and code_ud; a pair with no match updates
                ' nothing. Example: eob_1_ud 'X1' with no eob of that code leaves e1.eob_id null,
                ' so eob_1_id is set to NULL.
                Dim strSqlUpdateEdits = "UPDATE ae SET " &
                    " action_id = " & sqlIntegerFormat(dr, "action_id") &
                    ", eob_1_id = e1.eob_id" &
                    ", eob_2_id = e2.eob_id" &
                    " FROM amps_edit ae" &
                    " LEFT JOIN eob e1 ON e1.eob_ud = " & sqlStringFormat(dr, "eob_1_ud") &
                    " LEFT JOIN eob e2 ON e2.eob_ud = " & sqlStringFormat(dr, "eob_2_ud") &
                    " WHERE amps_edit_type_id = " & sqlIntegerFormat(dr, "amps_edit_type_id") &
                    " AND code_ud = " & sqlStringFormat(dr, "code_ud") & ";"
                Dim cmdUpdateEdits As New SqlCommand(strSqlUpdateEdits, gSql.cnnPlexis)
                cmdUpdateEdits.ExecuteNonQuery()

            Next

            Dim dtOption As DataTable = dsImport.Tables("amps_option")
            If dtOption Is Nothing = False Then

                For Each drOption As DataRow In dtOption.Rows

                    Dim strSqlUpdateOption As String

                    'Amp$ PCM Columns - New users will get defaults, make mods to existing records
                    strSqlUpdateOption = "UPDATE ao SET " &
                        " username = " & sqlStringFormat(drOption, "username") &
                        ", password = " & sqlStringFormat(drOption, "password") &
                        ", pricing_info = " & sqlBitFormat(drOption, "pricing_info") &
                        ", create_udf = " & sqlBitFormat(drOption, "create_udf") &
                        ", claim_udf = " & sqlBitFormat(drOption, "claim_udf") &
                        ", create_note = " & sqlBitFormat(drOption, "create_note") &
                        ", note_category_id = nc.note_category_id " &
                        ", note_subject_id = ns.note_subject_id " &
                        ", note_status_id = nt.note_status_id " &
                        ", note_priority_id = np.note_priority_id " &
                        ", note_owner_id = no.note_owner_id " &
                        ", create_episode = " & sqlBitFormat(drOption, "create_episode") &
                        ", service_category_id = sc.cr2_service_category_id " &
                        ", update_drg = " & sqlBitFormat(drOption, "update_drg") &
                        ", drg_prefix = " & sqlStringFormat(drOption, "drg_prefix")

                    'Amp$ PCM Columns that may not exist in the xml
                    If dtOption.Columns.Contains("hmo_claim") Then
                        ' Only hmo_claim is tested: a file without it leaves hmo_claim, pass_thru
                        ' and allow_termed as they are, while a file with hmo_claim but no
                        ' pass_thru sets pass_thru to NULL. Every other column missing from the
                        ' file is written as NULL.
                        strSqlUpdateOption = strSqlUpdateOption &
                            ", hmo_claim = " & sqlBitFormat(drOption, "hmo_claim") &
                            ", pass_thru = " & sqlBitFormat(drOption, "pass_thru") &
                            ", allow_termed = " & sqlBitFormat(drOption, "allow_termed")
                    End If

                    strSqlUpdateOption = strSqlUpdateOption &
                        ", active = " & sqlBitFormat(drOption, "active") &
                        " FROM amps_option ao" &
                        " LEFT JOIN note_category nc ON nc.note_category_ud = " & sqlStringFormat(drOption, "note_category_ud") &
                        " LEFT JOIN note_subject ns ON ns.note_subject_ud = " & sqlStringFormat(drOption, "note_subject_ud") &
                        " LEFT JOIN note_status nt ON nt.note_status_ud = " & sqlStringFormat(drOption, "note_status_ud") &
                        " LEFT JOIN note_priority np ON np.note_priority_ud = " & sqlStringFormat(drOption, "note_priority_ud") &
                        " LEFT JOIN note_owner no ON no.note_owner_ud = " & sqlStringFormat(drOption, "note_owner_ud") &
                        " LEFT JOIN cr2_service_category sc ON sc.cr2_service_category_ud = " & sqlStringFormat(drOption, "cr2_service_category_ud") &
                        " WHERE ao.username = @username;"

                    ' Each file row updates only the options of its own user.
                    Dim cmdUpdateOption As New SqlCommand(strSqlUpdateOption, gSql.cnnPlexis)
                    ' A file without a username column binds DBNull, and "username = NULL" matches
                    ' no row, so that row updates nothing.
                    cmdUpdateOption.Parameters.AddWithValue("@username", If(dtOption.Columns.Contains("username"), drOption("username"), DBNull.Value))
                    cmdUpdateOption.ExecuteNonQuery()

                Next

            End If


            ' Reloads both tables so the bound grids and controls show the imported values;
            ' gblnChanges is left as it was.
            Ta_amps_edit.Fill(dsAmps.amps_edit)
            Ta_amps_option.Fill(dsAmps.amps_option)

        End If

    End Sub

#Region "Copy Grid Selection"


    ''' <summary>
    ''' Copies the whole check grid to the clipboard, then clears the selection that the copy
    ''' needed.
    ''' </summary>
    Private Sub CopyCheckMenu_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click

        gridCheck.SelectAll()
        Clipboard.SetDataObject(
            gridCheck.GetClipboardContent())
        gridCheck.ClearSelection()

    End Sub

    Private Sub CopyLogMenu_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem1.Click

        ' GetClipboardContent returns Nothing when no cell is selected, and SetDataObject rejects
        ' Nothing, so an empty log is skipped.
        If dgLog.Rows.Count > 0 Then
            dgLog.SelectAll()
            Clipboard.SetDataObject(
                dgLog.GetClipboardContent())
            dgLog.ClearSelection()
        End If

    End Sub

#Region "Copy Edit Selection"

    ''' <summary>
    ''' Each handler in this region copies one edit grid the same way: select all, put the grid's
    ''' clipboard content on the clipboard, then clear the selection.
    ''' </summary>
    Private Sub CopyAPC_Click(sender As Object, e As EventArgs) Handles CopyAPC.Click
        dgApcEdit.SelectAll()
        Clipboard.SetDataObject(
            dgApcEdit.GetClipboardContent())
        dgApcEdit.ClearSelection()

    End Sub
    Private Sub CopyASC_Click(sender As Object, e As EventArgs) Handles CopyASC.Click
        dgAscEdit.SelectAll()
        Clipboard.SetDataObject(
            dgAscEdit.GetClipboardContent())
        dgAscEdit.ClearSelection()

    End Sub

    Private Sub CopyDRG_Click(sender As Object, e As EventArgs) Handles CopyDRG.Click
        dgDrgEdit.SelectAll()
        Clipboard.SetDataObject(
            dgDrgEdit.GetClipboardContent())
        dgDrgEdit.ClearSelection()

    End Sub

    Private Sub CopyPsych_Click(sender As Object, e As EventArgs) Handles CopyPsych.Click
        dgPsychEdit.SelectAll()
        Clipboard.SetDataObject(
            dgPsychEdit.GetClipboardContent())
        dgPsychEdit.ClearSelection()

    End Sub

    Private Sub CopyRehab_Click(sender As Object, e As EventArgs) Handles CopyRehab.Click
        dgRehabEdit.SelectAll()
        Clipboard.SetDataObject(
            dgRehabEdit.GetClipboardContent())
        dgRehabEdit.ClearSelection()

    End Sub

    Private Sub CopyLTCH_Click(sender As Object, e As EventArgs) Handles CopyLTCH.Click
        dgLtchEdit.SelectAll()
        Clipboard.SetDataObject(
            dgLtchEdit.GetClipboardContent())
        dgLtchEdit.ClearSelection()

    End Sub

    Private Sub CopySNF_Click(sender As Object, e As EventArgs) Handles CopySNF.Click
        dgSnfEdit.SelectAll()
        Clipboard.SetDataObject(
            dgSnfEdit.GetClipboardContent())
        dgSnfEdit.ClearSelection()

    End Sub

    Private Sub CopyESRD_Click(sender As Object, e As EventArgs) Handles CopyESRD.Click
        dgEsrdEdit.SelectAll()
        Clipboard.SetDataObject(
            dgEsrdEdit.GetClipboardContent())
        dgEsrdEdit.ClearSelection()

    End Sub

    Private Sub CopyHHA_Click(sender As Object, e As EventArgs) Handles CopyHHA.Click
        dgHhaEdit.SelectAll()
        Clipboard.SetDataObject(
            dgHhaEdit.GetClipboardContent())
        dgHhaEdit.ClearSelection()

    End Sub

#End Region

#End Region

    ''' <summary>
    ''' CurrentItemChanged also fires when the current row merely moves, so the flag can be set
    ''' without a real edit. SaveOptions then still runs, but the adapter's Update sends only rows
    ''' whose state changed.
    ''' </summary>
    Private Sub bs_amps_option_CurrentItemChanged(sender As Object, e As EventArgs) Handles bs_amps_option.CurrentItemChanged
        gblnChanges = True
    End Sub

#Region "Change Flags for edit tables"

    ''' <summary>
    ''' Every edit BindingSource in this region sets the same flag, so a change through any of the
    ''' nine lets SaveOptions go ahead with the commits and the amps_edit update.
    ''' </summary>
    Private Sub bsEditApc_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditApc.CurrentItemChanged
        gblnChanges = True
    End Sub

    Private Sub bsEditAsc_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditAsc.CurrentItemChanged
        gblnChanges = True
    End Sub

    Private Sub bsEditEsrd_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditEsrd.CurrentItemChanged
        gblnChanges = True
    End Sub

    Private Sub bsEditHha_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditHha.CurrentItemChanged
        gblnChanges = True
    End Sub

    Private Sub bsEditDrg_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditDrg.CurrentItemChanged
        gblnChanges = True
    End Sub

    Private Sub bsEditLtch_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditLtch.CurrentItemChanged
        gblnChanges = True
    End Sub

    Private Sub bsEditPsych_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditPsych.CurrentItemChanged
        gblnChanges = True
    End Sub

    Private Sub bsEditRehab_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditRehab.CurrentItemChanged
        gblnChanges = True
    End Sub

    Private Sub bsEditSnf_CurrentItemChanged(sender As Object, e As EventArgs) Handles bsEditSnf.CurrentItemChanged
        gblnChanges = True
    End Sub

#End Region

End Class
