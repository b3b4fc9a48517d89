Imports System.Data.SqlClient

''' <summary>
''' The program's one connection to the claims database, opened from the login dialog.
''' </summary>
Public Class clsSql
    Public strServer As String = ""
    Public strDatabase As String = ""
    Public strUserID As String = ""
    Public strUserPWD As String = ""
    Public strTrusted As String = ""
    ' True when the last Connect failed.
    Public blnDatabaseError As Boolean = False
    Public Connection As SqlConnection

    ''' <summary>
    ''' The same open connection as Connection.
    ''' </summary>
    Public ReadOnly Property cnnPlexis As SqlConnection
        Get
            Return Connection
        End Get
    End Property

    ''' <summary>
    ''' Opens the connection to the database on the server, with Windows authentication when
    ''' trusted is "Yes", else with the user id and password. A failure is shown and sets
    ''' blnDatabaseError.
    ''' </summary>
    Public Sub Connect(server As String, database As String, trusted As String, userId As String, password As String)
        Dim csb As New SqlConnectionStringBuilder
        csb.DataSource = server
        csb.InitialCatalog = database
        If trusted.ToLower = "yes" Then
            csb.IntegratedSecurity = True
        Else
            csb.UserID = userId
            csb.Password = password
        End If

        blnDatabaseError = False
        If Connection IsNot Nothing Then Connection.Close()
        Try
            Connection = New SqlConnection(csb.ConnectionString)
            Connection.Open()
        Catch ex As Exception
            MsgBox("Error: Data Base Connection" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Connection Error")
            blnDatabaseError = True
        End Try
    End Sub
End Class
