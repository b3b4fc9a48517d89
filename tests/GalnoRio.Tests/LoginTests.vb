Imports GalnoRio

Public Class LoginTests

    <Fact>
    Public Sub LoginConnectsReadsPermissionAndTitlesTheWindow()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               Assert.True(main.Visible)
                               Assert.EndsWith(" - pcm", main.Text)
                               Assert.Equal(ConnectionState.Open, gSql.Connection.State)
                               Assert.True(gblnCreatePermission)
                           End Sub)
            Assert.Equal({"GalnoRio - Database"}, ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsTheConnectionErrorAndEndsTheProgram()
        Using server As New StandIn
            Dim ui As New Ui
            Dim main As frmMain = Nothing
            ui.Login(password:="wrong").Press(DialogResult.OK).Run(Sub() main = Ui.Start())
            Assert.Contains("Login failed for user 'amps_admin'", ui.Seen(1))
            Assert.False(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CancelOrNoDsnEndsTheProgram()
        Using server As New StandIn
            Dim ui As New Ui
            Dim cancelled As frmMain = Nothing, noDsn As frmMain = Nothing
            ui.Press(DialogResult.Cancel).Answer(Sub(f) CType(f, frmConnect).btnOkay.PerformClick())
            ui.Run(Sub()
                       cancelled = Ui.Start()
                       noDsn = Ui.Start()
                   End Sub)
            Assert.False(cancelled.Visible)
            Assert.False(noDsn.Visible)
            Assert.Equal("GalnoRio - Database", ui.Seen(1))
        End Using
    End Sub

End Class
