Imports Microsoft.Win32
Imports GalnoRio

Public Class ConnectTests

    <Fact>
    Public Sub LoginBoxListsPcmDsnsWithoutPrefixAndSelectsPcmd()
        ' Three DSN keys go into the machine ODBC list; the box should list only the
        ' "pcm"-prefixed ones, lowercased without their prefix, and select the "pcmd" one.
        Dim odbc = Registry.LocalMachine.CreateSubKey("SOFTWARE\ODBC\ODBC.INI")
        For Each strName In {"pcm One", "pcmd Two", "Other Three"}
            odbc.CreateSubKey(strName).SetValue("Server", "localhost,1")
        Next
        Try
            Using form As New frmConnect
                form.Show()
                Dim items = form.cboDatabase.Items.Cast(Of String).ToList
                Assert.Equal({"one", "two"}, items)
                Assert.Equal("two", form.cboDatabase.SelectedItem)
            End Using
        Finally
            ' Removed in Finally so that a failed assertion leaves no DSN keys behind for later
            ' tests.
            For Each strName In {"pcm One", "pcmd Two", "Other Three"}
                odbc.DeleteSubKeyTree(strName)
            Next
        End Try
    End Sub

End Class
