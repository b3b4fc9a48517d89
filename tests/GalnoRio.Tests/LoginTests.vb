Imports Microsoft.Win32
Imports GalnoRio

Public Class LoginTests

    <Fact>
    Public Sub LoginConnectsReadsPermissionAndTitlesTheWindow()
        Using server As New StandIn
            ' A DSN for a SQL Server login need not hold a Trusted_Connection value.
            Dim dsn = Registry.LocalMachine.OpenSubKey("SOFTWARE\ODBC\ODBC.INI\pcm Test", True)
            dsn.DeleteValue("Trusted_Connection")
            dsn.Close()
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               Assert.True(main.Visible)
                               ' The title ends with the DSN's database, pcm.
                               Assert.EndsWith(" - pcm", main.Text)
                               ' The connection stays open after login, and the admin login gets
                               ' create permission.
                               Assert.Equal(ConnectionState.Open, gSql.Connection.State)
                               Assert.True(gblnCreatePermission)
                           End Sub)
            ' Only the login box opened: a successful login raises no other dialog.
            Assert.Equal({"GalnoRio - Database"}, ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordOrADsnWithoutDatabaseShowsTheConnectionErrorAndEndsTheProgram()
        Using server As New StandIn
            Dim noDatabaseDsn = Registry.LocalMachine.CreateSubKey("SOFTWARE\ODBC\ODBC.INI\pcm NoDatabase")
            noDatabaseDsn.SetValue("Server", "localhost," & server.Port)
            noDatabaseDsn.Close()
            Dim ui As New Ui
            Dim main As frmMain = Nothing, noDatabase As frmMain = Nothing
            ' Answers are taken in order: the first Start gets the wrong password and OKs its
            ' error; the second picks the DSN with no Database value and OKs that error. Seen then
            ' holds login, error, login, error.
            ui.Login(password:="wrong").Press(DialogResult.OK).Login(dsn:="nodatabase").Press(DialogResult.OK)
            ui.Run(Sub()
                       main = Ui.Start()
                       noDatabase = Ui.Start()
                   End Sub)
            ' The extra DSN is removed only after Run, once both forms are done with it.
            Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\ODBC\ODBC.INI\pcm NoDatabase")
            Assert.Contains("Login failed for user 'amps_admin'", ui.Seen(1))
            ' A failed login leaves the main form hidden.
            Assert.False(main.Visible)
            ' The missing value is the only error shown: the program does not go on as if connected.
            Assert.Equal(4, ui.Seen.Count)
            Assert.StartsWith("Error: Data Base Connection", ui.Seen(3))
            Assert.False(noDatabase.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CancelOrNoDsnEndsTheProgram()
        Using server As New StandIn
            Dim ui As New Ui
            Dim cancelled As frmMain = Nothing, noDsn As frmMain = Nothing
            ' The first login box is cancelled; the second is OKed without choosing a DSN.
            ui.Press(DialogResult.Cancel).Answer(Sub(f) CType(f, frmConnect).btnOkay.PerformClick())
            ui.Run(Sub()
                       cancelled = Ui.Start()
                       noDsn = Ui.Start()
                   End Sub)
            Assert.False(cancelled.Visible)
            Assert.False(noDsn.Visible)
            ' The second login box follows the first directly, so cancelling raised no dialog of
            ' its own.
            Assert.Equal("GalnoRio - Database", ui.Seen(1))
        End Using
    End Sub

End Class
