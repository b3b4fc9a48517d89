Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

''' <summary>
''' The program's globals: the shared connection, the change and permission flags, the
''' documentation path, and the start-up and reinstall steps that frmMain calls.
''' </summary>
Module modGlobals
    Public gSql As New clsSql
    Public gblnChanges As Boolean = False
    Public gblnCreatePermission As Boolean = False
    ' The program's documentation is the README shipped beside the executable.
    Public gstrDocPath As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "README.md")

    ''' <summary>
    ''' Reads whether this login may create procedures into gblnCreatePermission. On an error it
    ''' shows the message and returns False.
    ''' </summary>
    Public Function Init() As Boolean
        Try
            Using cmd As New SqlCommand("SELECT HAS_PERMS_BY_NAME(DB_NAME(), 'DATABASE', 'CREATE PROCEDURE')", gSql.Connection)
                gblnCreatePermission = (CInt(cmd.ExecuteScalar()) = 1)
            End Using
            Return True
        Catch ex As Exception
            MessageBox.Show("Error initializing " & Application.ProductName & vbCrLf & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the AMP$ procedure scripts in the Procedures folder beside the executable, one batch
    ''' at a time, batches split on lines that read GO. Returns False on any error.
    ''' </summary>
    Public Function Reinstall() As Boolean
        Try
            For Each strFile As String In IO.Directory.GetFiles(IO.Path.Combine(My.Application.Info.DirectoryPath, "Procedures"), "*.sql")
                For Each strBatch As String In Regex.Split(IO.File.ReadAllText(strFile), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    If strBatch.Trim.Length > 0 Then
                        Using cmd As New SqlCommand(strBatch, gSql.Connection)
                            cmd.ExecuteNonQuery()
                        End Using
                    End If
                Next
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Module
