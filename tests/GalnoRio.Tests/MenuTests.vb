Imports System.IO
Imports GalnoRio

''' <summary>The context menus' Copy, Reinstall, the Help menu, File → Connect and Exit.</summary>
Public Class MenuTests

    <Fact>
    Public Sub EachGridsCopyPutsTheGridWithHeadersOnTheClipboard()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               ' Each Copy item is paired by index with text its output must
                               ' contain; the first nine are the edit grids, checked for one of
                               ' their codes.
                               Dim copies = {main.CopyAPC, main.CopyASC, main.CopyESRD, main.CopyHHA, main.CopyDRG, main.CopyLTCH, main.CopyPsych, main.CopyRehab, main.CopySNF, main.CopyToolStripMenuItem, main.CopyToolStripMenuItem1}
                               Dim expected = {"A02", "S01", "E01", "H01", "D02", "L01", "P01", "R01", "N01", "Edits: HHA", "Claim type not determined"}
                               For i = 0 To copies.Length - 1
                                   ' Seeding the clipboard makes a Copy that writes nothing fail,
                                   ' instead of passing on text left by the previous item.
                                   Clipboard.SetText("before")
                                   copies(i).PerformClick()
                                   Dim text = Clipboard.GetText()
                                   Assert.Contains(expected(i), text)
                                   ' Only the nine grid copies are checked for the tab-separated
                                   ' header row.
                                   If i < 9 Then Assert.Contains("Code" & vbTab & "Descr" & vbTab, text)
                               Next
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LogCopyWithNoRowsLeavesTheClipboard()
        Using server As New StandIn
            ' Emptying amps_log before login leaves the log grid with no rows.
            server.Scalar("DELETE FROM amps_log")
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               Clipboard.SetText("before")
                               main.CopyToolStripMenuItem1.PerformClick()
                               ' The clipboard still holds the seeded text, so an empty log copies
                               ' nothing.
                               Assert.Equal("before", Clipboard.GetText())
                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ReinstallRecreatesADroppedProcedure()
        Using server As New StandIn
            ' Dropping the procedure before login makes the first load fail.
            server.Scalar("DROP PROCEDURE amps_check_config")
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               ' Without the procedure the check grid stays empty.
                               Assert.Equal(0, main.gridCheck.Rows.Count)
                           End Sub)
            ' The missing procedure's error is the second dialog; with no queued answer it is
            ' cancelled by default.
            Assert.Contains("Could not find stored procedure 'amps_check_config'", ui.Seen(1))
            ' A fresh Ui gives a new Seen list and answer queue, since Run checks that every
            ' queued answer was used.
            ui = New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               ' The admin login may create procedures, so Reinstall is enabled
                               ' and the no-permission label is hidden.
                               Assert.True(main.btnReinstall.Enabled)
                               Assert.False(main.lblNoPermission.Visible)
                               main.btnReinstall.PerformClick()
                           End Sub)
            ui = New Ui
            ' After Reinstall, a new login finds the recreated procedure filling the check grid
            ' with 16 rows.
            ui.Login().Run(Sub() Assert.Equal(16, Ui.Start().gridCheck.Rows.Count))
        End Using
    End Sub

    <Fact>
    Public Sub ReinstallIsNotPermittedForALoginThatMayNotCreateProcedures()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login("amps_user", "user").Run(Sub()
                                                  Dim main = Ui.Start()
                                                  ' amps_user lacks create permission, so the button
                                                  ' is disabled and the no-permission label shows.
                                                  Assert.False(main.btnReinstall.Enabled)
                                                  Assert.True(main.lblNoPermission.Visible)
                                              End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DocumentationOpensTheReadmeBesideTheExecutable()
        Using server As New StandIn
            Dim ui As New Ui
            ' Press(OK) answers the message box that follows the Documentation click.
            ui.Login().Press(DialogResult.OK).Run(Sub() Ui.Start().menuGalnoRioDoc.PerformClick())
            Dim readme = Path.Combine(Path.GetDirectoryName(GetType(frmMain).Assembly.Location), "README.md")
            Assert.True(File.Exists(readme))
            ' The message ends with the README path beside the program's assembly.
            Assert.Equal("Unable to open link that was clicked." & vbCrLf & vbCrLf & readme, ui.Seen(1))
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheProductNameAndVersion()
        Using server As New StandIn
            Dim ui As New Ui
            Dim shown As String = ""
            ui.Login().Answer(Sub(f)
                                  Dim about = CType(f, frmAbout)
                                  ' The About box's labels are read inside its answer, then OK
                                  ' closes it; shown is read only after Run has joined the thread.
                                  shown = about.lblProductName.Text & " " & about.lblVersion.Text
                                  about.btnOK.PerformClick()
                              End Sub)
            ui.Run(Sub() Ui.Start().menuAbout.PerformClick())
            Assert.Equal("GalnoRio Version 1.0.0.0", shown)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectAsksForTheLoginAgainAndReloadsEveryTab()
        Using server As New StandIn
            Dim ui As New Ui
            ' The second queued login answers the login box that File → Connect opens, as
            ' amps_user.
            ui.Login().Login("amps_user", "user").Run(Sub()
                                                          Dim main = Ui.Start()
                                                          Dim first = gSql.Connection
                                                          ' The option is changed behind the program's back,
                                                          ' so NEW in the text box proves that Connect reloads
                                                          ' the options.
                                                          server.Scalar("UPDATE amps_option SET drg_prefix = 'NEW'")
                                                          main.menuConnect.PerformClick()
                                                          ' Connect replaces the connection object, and the
                                                          ' new login's lack of create permission clears the
                                                          ' flag.
                                                          Assert.NotSame(first, gSql.Connection)
                                                          Assert.False(gblnCreatePermission)
                                                          Assert.True(main.Visible)
                                                          Assert.Equal("NEW", main.txtDrgPrefix.Text)
                                                          ' These counts show that each tab was reloaded
                                                          ' through the new connection.
                                                          Assert.Equal(2, main.dgApcEdit.Rows.Count)
                                                          Assert.Equal(4, main.dsAmps.Tables("eob1").Rows.Count)
                                                          Assert.Equal(16, main.gridCheck.Rows.Count)
                                                          Assert.Equal(3, main.dgLog.Rows.Count)
                                                      End Sub)
            ' Two login boxes and no other dialog.
            Assert.Equal({"GalnoRio - Database", "GalnoRio - Database"}, ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksAndNoKeepsTheWindowOpen()
        Using server As New StandIn
            Dim ui As New Ui
            ' No answers the exit confirmation, which is the second dialog.
            ui.Login().Press(DialogResult.No).Run(Sub()
                                                      Dim main = Ui.Start()
                                                      main.menuExit.PerformClick()
                                                      Assert.True(main.Visible)
                                                  End Sub)
            Assert.Equal("Are you sure you wish to Exit GalnoRio?", ui.Seen(1))
        End Using
    End Sub

    <Fact>
    Public Sub ExitWithChangesAsksToSaveAndSavesOnlyOnYes()
        Using server As New StandIn
            ' Both rounds share one database; only the Yes round should write.
            For Each answer In {DialogResult.No, DialogResult.Yes}
                Dim ui As New Ui
                ' Queue: login, Yes to the exit confirmation, then the round's answer to the save
                ' prompt.
                ui.Login().Press(DialogResult.Yes).Press(answer).Run(Sub()
                                                                         Dim main = Ui.Start()
                                                                         ' The prefix is set to the round's answer, so the
                                                                         ' saved value shows which round wrote.
                                                                         main.txtDrgPrefix.Text = answer.ToString
                                                                         main.cboNoteStatus.SelectedValue = 2
                                                                         main.menuExit.PerformClick()
                                                                         Assert.False(main.Visible)
                                                                     End Sub)
                Assert.Equal("Save Config and Edits?", ui.Seen(2))
            Next
            Assert.Equal("Yes", server.Scalar("SELECT drg_prefix FROM amps_option"))
            ' note_status_id is 2 from the Yes round; the other choices keep their values.
            Assert.Equal("1,1,2,2,2", server.Scalar("SELECT CONCAT(note_category_id, ',', note_subject_id, ',', note_status_id, ',', note_priority_id, ',', service_category_id) FROM amps_option"))
        End Using
    End Sub

End Class
