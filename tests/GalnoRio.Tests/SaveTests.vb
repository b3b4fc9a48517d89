Imports GalnoRio

''' <summary>The Config and Edits tabs' changes, written by File → Save.</summary>
Public Class SaveTests

    <Fact>
    Public Sub NoteCategoryLimitsTheSubjectList()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               Assert.Equal({"AMPS Priced", "AMPS Error"}, main.bs_note_subject.Cast(Of DataRowView).Select(Function(r) r("note_subject_ud")))
                               ' Before any change the subject list holds two subjects; choosing
                               ' category 2 filters it down to that category's one subject.
                               main.cboNoteCategory.SelectedValue = 2
                               Assert.Equal({"Audit Review"}, main.bs_note_subject.Cast(Of DataRowView).Select(Function(r) r("note_subject_ud")))
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesChangedOptionsWithTheFocusedChoiceAndKeepsTheOthers()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               main.chkCreateUdf.Checked = True
                               main.txtDrgPrefix.Text = "XX"
                               ' A check box, a text box and the note owner combo change; the
                               ' owner combo has focus while its value changes, as when a user
                               ' picks it.
                               main.cboNoteOwner.Focus()
                               main.cboNoteOwner.SelectedValue = 2
                               main.menuSave.PerformClick()
                           End Sub)
            ' create_udf is stored as 1, the prefix as typed, and note_owner_id as the chosen 2.
            Assert.Equal("1,XX,2", server.Scalar("SELECT CONCAT(create_udf, ',', drg_prefix, ',', note_owner_id) FROM amps_option"))
            ' The choices not touched keep their values; note_status_id stays 1 here.
            Assert.Equal("1,1,1,2,2", server.Scalar("SELECT CONCAT(note_category_id, ',', note_subject_id, ',', note_status_id, ',', note_priority_id, ',', service_category_id) FROM amps_option"))
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesAChangeMadeOnlyInATextBoxAndACheckBox()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               main.chkCreateEpisode.Checked = True
                               ' No combo box changes here, and the text box keeps focus while
                               ' Save is clicked.
                               main.txtDrgPrefix.Focus()
                               main.txtDrgPrefix.Text = "XX"
                               main.menuSave.PerformClick()
                           End Sub)
            ' create_episode is saved as 1 alongside the typed prefix.
            Assert.Equal("1,XX", server.Scalar("SELECT CONCAT(create_episode, ',', drg_prefix) FROM amps_option"))
        End Using
    End Sub

    <Fact>
    Public Sub NineGridsShowTheirEditTypes()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               Dim grids = {main.dgApcEdit, main.dgAscEdit, main.dgEsrdEdit, main.dgHhaEdit, main.dgDrgEdit, main.dgLtchEdit, main.dgPsychEdit, main.dgRehabEdit, main.dgSnfEdit}
                               ' The placeholder new row is skipped and each row's first cell
                               ' holds its code; the codes are joined per grid with commas.
                               Dim codes = grids.Select(Function(g) String.Join(",", g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value)))
                               Assert.Equal({"A01,A02", "S01", "E01", "H01", "D01,D02", "L01", "P01", "R01", "N01"}, codes)
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesChangedActionAndEobsWithTheBlankEobAsNull()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               ' The first row of bsEditDrg is D01, as the query below shows.
                               Dim row = CType(main.bsEditDrg(0), DataRowView)
                               row("action_id") = 1
                               ' EOB id 0 is the blank choice and is expected to be saved as NULL.
                               row("eob_1_id") = 0
                               row("eob_2_id") = 2
                               ' EndEdit commits the row view's edit to the DataRow so that Save
                               ' sees it.
                               row.EndEdit()
                               main.menuSave.PerformClick()
                           End Sub)
            ' CONCAT shows NULL as empty: 1,,2 means eob_1_id is null.
            Assert.Equal("1,,2", server.Scalar("SELECT CONCAT(action_id, ',', eob_1_id, ',', eob_2_id) FROM amps_edit WHERE code_ud = 'D01'"))
        End Using
    End Sub

    <Fact>
    Public Sub SaveOfAnEditDeletedMeanwhileShowsTheErrorAndKeepsTheChangesFlagged()
        Using server As New StandIn
            Dim ui As New Ui
            ' Press(OK) answers the save error's message box.
            ui.Login().Press(DialogResult.OK).Run(Sub()
                                                      Dim main = Ui.Start()
                                                      ' The row is deleted straight in the database after
                                                      ' the program loaded it, so saving its change fails.
                                                      server.Scalar("DELETE FROM amps_edit WHERE code_ud = 'D01'")
                                                      Dim row = CType(main.bsEditDrg(0), DataRowView)
                                                      row("action_id") = 1
                                                      row.EndEdit()
                                                      main.menuSave.PerformClick()
                                                      ' The failed save leaves the changes flag set.
                                                      Assert.True(gblnChanges)
                                                  End Sub)
            Assert.StartsWith("Error saving changes:", ui.Seen(1))
        End Using
    End Sub

End Class
