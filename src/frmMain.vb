' Runs a connect dialog first and continues only when it returns OK with no connection error and
' Init succeeds; any other outcome closes the form. On success every table adapter is pointed at
' the shared gSql connection and fills its table in dsAmps, and several lookup tables get a blank
' placeholder row at the top. The option table is then filled, and all changes are accepted so the
' form starts with no pending edits and gblnChanges False. The check grid comes from a stored
' procedure and the log grid from the amps_log table over the same connection, and clicking either
' grid clears and reloads it. The reinstall button is enabled only when gblnCreatePermission is
' set.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim formLogin As frmConnect
        formLogin = New frmConnect
        ' The login form is closed on every branch, and this form closes too unless the result is
        ' OK, blnConnectionError is False and Init returns True.
        If formLogin.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If formLogin.blnConnectionError = False Then
                formLogin.Close()
                If Init() = True Then
                    If gblnCreatePermission = True Then
                        btnReinstall.Enabled = True
                        lblNoPermission.Visible = False
                    End If
                    Text = Application.ProductName & " - " & gSql.strDatabase
                    Visible = True
                    Focus()
                    Try
                        ' Every adapter shares gSql.Connection, so each Fill below and the readers
                        ' in UpdateCheck and UpdateLog all run on that one connection.
                        Ta_amps_edit.Connection = gSql.Connection
                        Ta_amps_edit_action.Connection = gSql.Connection
                        Ta_eob1.Connection = gSql.Connection
                        Ta_eob2.Connection = gSql.Connection
                        Ta_note_category.Connection = gSql.Connection
                        Ta_note_subject.Connection = gSql.Connection
                        Ta_note_status.Connection = gSql.Connection
                        Ta_note_priority.Connection = gSql.Connection
                        Ta_note_owner.Connection = gSql.Connection
                        Ta_cr2_service_category.Connection = gSql.Connection
                        Ta_contract.Connection = gSql.Connection
                        Ta_amps_option.Connection = gSql.Connection

                        Ta_amps_edit_action.Fill(dsAmps.amps_edit_action)
                        Ta_eob1.Fill(dsAmps.eob1)
                        Ta_eob2.Fill(dsAmps.eob2)
                        Ta_amps_edit.Fill(dsAmps.amps_edit)
                        Ta_note_category.Fill(dsAmps.note_category)
                        Ta_note_subject.Fill(dsAmps.note_subject)
                        Ta_note_status.Fill(dsAmps.note_status)
                        Ta_note_priority.Fill(dsAmps.note_priority)
                        Ta_note_owner.Fill(dsAmps.note_owner)
                        Ta_cr2_service_category.Fill(dsAmps.cr2_service_category)
                        Ta_contract.Fill(dsAmps.contract)

                        ' Each placeholder row has id 0 and a single-space label and goes in at
                        ' index 0, so it appears first in its bound list. Values are set by column
                        ' position, for example eob1 gets 0, " ", "" and note_status gets 0, " ",
                        ' 0, 1, so these must keep step with the table columns; an index past the
                        ' column count throws.
                        Dim row As DataRow
                        row = dsAmps.eob1.NewRow()
                        row(0) = 0
                        row(1) = " "
                        row(2) = ""
                        dsAmps.eob1.Rows.InsertAt(row, 0)
                        row = dsAmps.eob2.NewRow()
                        row(0) = 0
                        row(1) = " "
                        row(2) = ""
                        dsAmps.eob2.Rows.InsertAt(row, 0)
                        row = dsAmps.note_category.NewRow()
                        row(0) = 0
                        row(1) = " "
                        row(2) = 1
                        dsAmps.note_category.Rows.InsertAt(row, 0)
                        row = dsAmps.note_owner.NewRow()
                        row(0) = 0
                        row(1) = " "
                        row(2) = ""
                        row(3) = 1
                        dsAmps.note_owner.Rows.InsertAt(row, 0)
                        row = dsAmps.note_priority.NewRow()
                        row(0) = 0
                        row(1) = " "
                        row(2) = 1
                        dsAmps.note_priority.Rows.InsertAt(row, 0)
                        row = dsAmps.note_status.NewRow()
                        row(0) = 0
                        row(1) = " "
                        row(2) = 0
                        row(3) = 1
                        dsAmps.note_status.Rows.InsertAt(row, 0)
                        row = dsAmps.note_subject.NewRow()
                        row(0) = 0
                        row(1) = " "
                        row(2) = 0
                        row(3) = 1
                        dsAmps.note_subject.Rows.InsertAt(row, 0)
                        row = dsAmps.cr2_service_category.NewRow()
                        row(0) = 0
                        row(1) = " "
                        row(2) = 1
                        dsAmps.cr2_service_category.Rows.InsertAt(row, 0)

                        ' The option table is filled only after the placeholder rows exist, and
                        ' MoveFirst puts its binding source on the first option row.
                        Ta_amps_option.Fill(dsAmps.amps_option)
                        bs_amps_option.MoveFirst()
                        ' EndEdit commits pending binding edits, and AcceptChanges then marks
                        ' every row, placeholders included, as Unchanged rather than Added.
                        bs_cr2_service_category.EndEdit()
                        bs_note_category.EndEdit()
                        bs_note_owner.EndEdit()
                        bs_note_priority.EndEdit()
                        bs_note_status.EndEdit()
                        bs_note_subject.EndEdit()
                        bs_amps_option.EndEdit()
                        dsAmps.AcceptChanges()
                        ' Filters the subject list to the selected category, for example a
                        ' selected row with note_category_id 3 gives the filter "note_category_id
                        ' = 3".
                        If cboNoteCategory.SelectedItem IsNot Nothing Then
                            Dim rowView As DataRowView = cboNoteCategory.SelectedItem
                            If rowView Is Nothing Then
                                bs_note_subject.Filter = "note_category_id = 0"
                            Else
                                bs_note_subject.Filter = "note_category_id = " & rowView.Row.Item("note_category_id").ToString
                            End If
                        End If

                        ' Both loaders run ExecuteReader on gSql.Connection, so they depend on the
                        ' connection that Init left usable.
                        UpdateCheck()
                        UpdateLog()


                        ' The test tab is removed at run time, after the grids have been loaded.
                        tabMain.TabPages.Remove(tabTest)
                        dsAmps.AcceptChanges()
                        ' Under Mono, AcceptChanges leaves the combo boxes with no selection, so each
                        ' bound control takes its value from the option row again.
                        bs_amps_option.ResetBindings(False)
                        ' Reset last, so the setup edits made above are not counted as user
                        ' changes.
                        gblnChanges = False
                    Catch ex As Exception
                        ' Any failure while binding or loading shows the full exception text and
                        ' closes the form.
                        MessageBox.Show("An error occurred during frmMain Load." & vbCrLf & "Error message: " & ex.ToString, "frmMain Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.Close()
                    End Try
                Else
                    'Init
                    Me.Close()
                    Exit Sub
                End If
            Else
                formLogin.Close()
                Me.Close()
            End If
        Else
            formLogin.Close()
            Me.Close()
        End If
    End Sub

    Private Sub btnReinstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReinstall.Click
        'ReInstall
        If Reinstall() = False Then
            MessageBox.Show("There was an error in the Reinstall Procedures process of " & Application.ProductName & ". Please contact AMP$ Support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Loads the result of amps_check_config into the "check" table of dsCheck and binds it to
    ''' gridCheck. The reload path clears dsCheck first, so the new rows replace the old ones
    ''' instead of being added to them.
    ''' </summary>
    Private Sub UpdateCheck()
        Dim cmdCheck As SqlClient.SqlCommand

        'Set up command
        cmdCheck = New SqlClient.SqlCommand
        With cmdCheck
            .CommandType = System.Data.CommandType.StoredProcedure
            .CommandText = "amps_check_config"
            .Connection = gSql.Connection
        End With
        'Load data into data set
        dsCheck.Load(cmdCheck.ExecuteReader, LoadOption.OverwriteChanges, "check")
        gridCheck.DataSource = dsCheck.Tables("check")
    End Sub

    ''' <summary>
    ''' Loads every amps_log row in amps_log_id order into the "log" table of dsLog and binds it to
    ''' dgLog. As with UpdateCheck, the caller clears dsLog before a reload.
    ''' </summary>
    Private Sub UpdateLog()
        Dim cmdLog As SqlClient.SqlCommand

        'Set up command
        cmdLog = New SqlClient.SqlCommand
        With cmdLog
            .CommandType = System.Data.CommandType.Text
            .CommandText = "SELECT * FROM amps_log ORDER BY amps_log_id;"
            .Connection = gSql.Connection
        End With
        'Load data into data set
        dsLog.Load(cmdLog.ExecuteReader, LoadOption.OverwriteChanges, "log")
        ' Column 0 is the first column returned by SELECT *, and it is hidden after binding.
        dgLog.DataSource = dsLog.Tables("log")

        'Hide ID column
        dgLog.Columns(0).Visible = False
    End Sub

    Private Sub gridLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgLog.Click
        ' The dataset is cleared before reloading, so a click refreshes the grid with current rows
        ' instead of stacking a second copy.
        dsLog.Clear()
        UpdateLog()
    End Sub

    Private Sub gridCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridCheck.Click
        ' Clears dsCheck before rerunning the check procedure, which gives the same refresh as the
        ' log grid.
        dsCheck.Clear()
        UpdateCheck()
    End Sub
End Class
