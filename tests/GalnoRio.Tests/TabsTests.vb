Imports GalnoRio

''' <summary>The Config, Contracts, Check and Log tabs as the program loads them.</summary>
Public Class TabsTests

    ''' <summary>
    ''' OnClick is protected on Control, so reflection calls it directly on the grid; this raises
    ''' the grid's Click event as a user click would, without any mouse input.
    ''' </summary>
    Private Shared Sub Click(grid As DataGridView)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ConfigTabShowsTheOptionRow()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               Assert.Equal("ampsapi", main.txtUsername.Text)
                               Assert.Equal("secret", main.txtPassword.Text)
                               ' The two checkboxes are expected to disagree (note on, UDF off),
                               ' so a swap between them would fail here.
                               Assert.True(main.chkCreateNote.Checked)
                               Assert.False(main.chkCreateUdf.Checked)
                               Assert.Equal("MS", main.txtDrgPrefix.Text)
                               Assert.Equal("Pricing", main.cboNoteCategory.Text)
                               Assert.Equal("AMPS Priced", main.cboNoteSubject.Text)
                               Assert.Equal("High", main.cboNotePriority.Text)
                               Assert.Equal("Pricing Team", main.cboNoteOwner.Text)
                               Assert.Equal("Facility", main.cboServiceCategory.Text)
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ContractsTabListsPricedContractsWithTheirFlags()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               ' The grid's blank placeholder row for new entries is dropped,
                               ' leaving only the priced contracts.
                               Dim rows = main.dgContract.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList
                               ' Contracts are expected in the order BOTH-120, MEDICARE-IP,
                               ' MEDICARE-OP, so rows(1) below is MEDICARE-IP.
                               Assert.Equal({"BOTH-120", "MEDICARE-IP", "MEDICARE-OP"}, rows.Select(Function(r) r.Cells(main.ContractudDataGridViewTextBoxColumn.Index).Value))
                               ' MEDICARE-IP should have inpatient pricing on and outpatient
                               ' pricing off.
                               Assert.Equal({True, False}, {rows(1).Cells(main.UseinpatientpricingDataGridViewCheckBoxColumn.Index).Value, rows(1).Cells(main.UseoutpatientpricingDataGridViewCheckBoxColumn.Index).Value})
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub CheckTabShowsTheChecksAndAClickReloadsThem()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               ' There are sixteen check rows, and row 5 (the note owner check)
                               ' starts out OK.
                               Assert.Equal(16, main.gridCheck.Rows.Count)
                               Assert.Equal("OK", main.gridCheck.Rows(5).Cells(1).Value)
                               ' Deactivating note owner 1 should make that check fail once the
                               ' grid is reloaded.
                               server.Scalar("UPDATE note_owner SET active = 0 WHERE note_owner_id = 1")
                               Click(main.gridCheck)
                               ' The row count stays at 16 after the reload, so a failing check
                               ' changes its status in place rather than adding or removing a row.
                               Assert.Equal(16, main.gridCheck.Rows.Count)
                               Assert.Equal({"Note owner", "Missing or inactive"}, {main.gridCheck.Rows(5).Cells(0).Value, main.gridCheck.Rows(5).Cells(1).Value})
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LogTabHidesTheIdAndAClickReloadsIt()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               ' The log starts with three rows, and column 0 (the id) is hidden.
                               Assert.Equal(3, main.dgLog.Rows.Count)
                               Assert.False(main.dgLog.Columns(0).Visible)
                               ' One more log row is inserted directly into the database, behind
                               ' the form's back.
                               server.Scalar("INSERT INTO amps_log (log_date, claim_ud, message) VALUES ('2026-12-01', 'C1002', 'Priced as rhb')")
                               Click(main.dgLog)
                               ' After the click-triggered reload the new entry is the fourth row,
                               ' at index 3, so it sorts after the three earlier ones.
                               Assert.Equal(4, main.dgLog.Rows.Count)
                               Assert.Equal("Priced as rhb", main.dgLog.Rows(3).Cells("message").Value)
                           End Sub)
        End Using
    End Sub

End Class
