Imports System.IO
Imports GalnoRio

''' <summary>File → Export and File → Import of the edits and options as XML.</summary>
Public Class ExportImportTests

    ''' <summary>
    ''' Queues the file dialog's answer before clicking Export, because the click blocks until the
    ''' dialog closes; the file is then read back and deleted. Must run inside Ui.Run, whose timer
    ''' takes answers from the queue.
    ''' </summary>
    Private Shared Function Export(ui As Ui, main As frmMain) As DataSet
        Dim fileName = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".xml")
        ui.ChooseFile(fileName)
        main.ExportToolStripMenuItem.PerformClick()
        Dim exported As New DataSet
        exported.ReadXml(fileName)
        File.Delete(fileName)
        Return exported
    End Function

    ''' <summary>
    ''' The reverse of Export: writes the DataSet to a temp file, queues that path for the Open
    ''' dialog, then clicks Import.
    ''' </summary>
    Private Shared Sub Import(ui As Ui, main As frmMain, settings As DataSet)
        Dim fileName = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".xml")
        settings.WriteXml(fileName)
        ui.ChooseFile(fileName)
        main.ImportToolStripMenuItem.PerformClick()
        File.Delete(fileName)
    End Sub

    <Fact>
    Public Sub ExportWritesEditsWithEobCodesAndOptionsWithUdCodes()
        Using server As New StandIn
            Dim ui As New Ui
            Dim exported As DataSet = Nothing
            ' Login comes first in the queue because the main form shows the login box on Load,
            ' before Export's dialog opens.
            ui.Login().Run(Sub() exported = Export(ui, Ui.Start()))
            Dim hha = exported.Tables("amps_edit").Select("code_ud = 'H01'").Single
            ' ReadXml without a schema infers every column as a string, so the ids are compared as
            ' text.
            Assert.Equal({"9", "2", "E01", "E02"}, {hha("amps_edit_type_id"), hha("action_id"), hha("eob_1_ud"), hha("eob_2_ud")})
            Assert.Equal(11, exported.Tables("amps_edit").Rows.Count)
            Dim options = exported.Tables("amps_option").Rows(0)
            Assert.Equal({"Pricing", "AMPS Priced", "Open", "High", "Pricing Team", "Facility"},
                         {options("note_category_ud"), options("note_subject_ud"), options("note_status_ud"), options("note_priority_ud"), options("note_owner_ud"), options("cr2_service_category_ud")})
        End Using
    End Sub

    <Fact>
    Public Sub ImportUpdatesMatchingEditsAndEachUsersOptionsAndTheGridsShowThem()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               Dim settings = Export(ui, main)
                               Dim hha = settings.Tables("amps_edit").Select("code_ud = 'H01'").Single
                               hha("action_id") = 3
                               hha("eob_1_ud") = "E03"
                               ' E03 should resolve to EOB id 3, while UNKNOWN matches no EOB and
                               ' is expected to become null.
                               hha("eob_2_ud") = "UNKNOWN"
                               settings.Tables("amps_option").Rows(0)("note_owner_ud") = "Claims Team"
                               settings.Tables("amps_option").Rows(0)("drg_prefix") = "IM"
                               ' A user this database lacks, with no bits in its row: it changes nothing.
                               Dim newUser = settings.Tables("amps_option").NewRow()
                               newUser("username") = "newuser"
                               newUser("drg_prefix") = "NU"
                               settings.Tables("amps_option").Rows.Add(newUser)
                               ' The import runs on the same main form, so the assertions below
                               ' see its reloaded grid and text box.
                               Import(ui, main, settings)
                               Dim shown = CType(main.bsEditHha(0), DataRowView)
                               ' The grid's source shows the imported values, with the unknown EOB
                               ' as DBNull.
                               Assert.Equal({3, 3, DBNull.Value}, {shown("action_id"), shown("eob_1_id"), shown("eob_2_id")})
                               Assert.Equal("IM", main.txtDrgPrefix.Text)
                           End Sub)
            ' CONCAT writes NULL as an empty string, so the trailing comma means eob_2_id is null.
            Assert.Equal("3,3,", server.Scalar("SELECT CONCAT(action_id, ',', eob_1_id, ',', eob_2_id) FROM amps_edit WHERE code_ud = 'H01'"))
            ' Claims Team is expected to map to note_owner_id 2.
            Assert.Equal("2,IM", server.Scalar("SELECT CONCAT(note_owner_id, ',', drg_prefix) FROM amps_option"))
        End Using
    End Sub

    <Fact>
    Public Sub ImportWithoutOptionsStillImportsTheEdits()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               Dim settings = Export(ui, main)
                               ' Removing the options table checks that the edits still import;
                               ' drg_prefix keeps its existing value MS.
                               settings.Tables.Remove("amps_option")
                               settings.Tables("amps_edit").Select("code_ud = 'A02'").Single()("action_id") = 2
                               Import(ui, main, settings)
                           End Sub)
            ' CLng makes the check independent of the integer type the column returns.
            Assert.Equal(2L, CLng(server.Scalar("SELECT action_id FROM amps_edit WHERE code_ud = 'A02'")))
            Assert.Equal("MS", server.Scalar("SELECT drg_prefix FROM amps_option"))
        End Using
    End Sub

End Class
