Imports GalnoRio

''' <summary>Help → Debug's Test tab: a claim ud through the AMP$ procedures and the API test.</summary>
Public Class TestClaimTests

    <Fact>
    Public Sub InpatientAndOutpatientClaimsShowTheirXmlAndTheApiAnswer()
        Using server As New StandIn
            Dim ui As New Ui
            ui.Login().Run(Sub()
                               Dim main = Ui.Start()
                               ' Debug is clicked twice, yet the count below requires exactly one
                               ' Test tab, so a repeated click must not add the tab again.
                               main.menuDebug.PerformClick()
                               main.menuDebug.PerformClick()
                               main.tabMain.SelectedTab = main.tabTest
                               Assert.Equal(1, main.tabMain.TabPages.Cast(Of TabPage).Count(Function(t) t Is main.tabTest))
                               main.txtTestClaimUd.Text = "C1001"
                               main.btnTest.PerformClick()
                               ' C1001 is an inpatient claim: the request XML carries type inpt
                               ' and 100 percent, and the API answer reports it as priced.
                               Assert.Contains("<claim_ud>C1001</claim_ud><type>inpt</type><payment_percent>100</payment_percent>", main.txtTestXml.Text)
                               Assert.Contains("<claim_ud>C1001</claim_ud><type>inpt</type><status>priced</status>", main.txtReturnXml.Text)
                               main.txtTestClaimUd.Text = "C2001"
                               main.btnTest.PerformClick()
                               ' C2001 is an outpatient APC claim with a payment percent of 95.5,
                               ' which the API answer repeats.
                               Assert.Contains("<type>apc</type><payment_percent>95.5</payment_percent>", main.txtTestXml.Text)
                               Assert.Contains("<claim_ud>C2001</claim_ud><type>apc</type>", main.txtReturnXml.Text)
                           End Sub)
            ' The only dialog seen is the database login, so neither test claim raised a message
            ' box.
            Assert.Equal({"GalnoRio - Database"}, ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub UnknownOrEmptyClaimIsNotFoundAndAnUnknownTypeCannotBeDetermined()
        Using server As New StandIn
            Dim ui As New Ui
            ' One OK press is queued for each of the three message boxes the loop below raises.
            ui.Login().Press(DialogResult.OK).Press(DialogResult.OK).Press(DialogResult.OK)
            ui.Run(Sub()
                       Dim main = Ui.Start()
                       main.menuDebug.PerformClick()
                       main.tabMain.SelectedTab = main.tabTest
                       ' NOPE does not exist, the empty string finds no claim, and C9001 exists
                       ' but its claim type cannot be determined.
                       For Each claim In {"NOPE", "", "C9001"}
                           main.txtTestClaimUd.Text = claim
                           main.btnTest.PerformClick()
                       Next
                       ' After the failed lookups the request XML box is empty.
                       Assert.Equal("", main.txtTestXml.Text)
                   End Sub)
            ' The empty claim id leaves two spaces in its message, because the id is inserted
            ' between the words unchanged.
            Assert.Equal({"GalnoRio - Database", "Claim Id NOPE not found.", "Claim Id  not found.", "Claim Type cannot be determined."}, ui.Seen)
        End Using
    End Sub

End Class
