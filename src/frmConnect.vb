' Lets the user pick an ODBC data source and log in to it. On load, the form lists data sources
' whose registry names start with "pcm " or "pcmd " and strips that prefix for display. On OK, it
' finds the registry entry again from the chosen name, reads its server, database and
' trusted-connection settings into gSql, and calls gSql.Connect. blnConnectionError tells the
' caller whether the connection failed.
Imports System.Data
Imports System.Data.Odbc
Imports Microsoft.VisualBasic
Imports System.Windows.Forms.Application
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO

Public Class frmConnect
    ''' <summary>
    ''' Set by GetUserSystemDSN during Load, and reused by btnOkay_Click to find the chosen data
    ''' source's registry entry.
    ''' </summary>
    Private strOdbcPath As String
    Public blnConnectionError As Boolean

    Private Sub GetUserSystemDSN()
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim regSubKey As Microsoft.Win32.RegistryKey
        Dim arrSubKeys() As String
        Dim strKey As String

        regKey = Microsoft.Win32.Registry.LocalMachine
        ' The Wow6432Node path is tried first, and the plain path is used only when that key does
        ' not exist.
        strOdbcPath = "SOFTWARE\\Wow6432Node\\ODBC\\ODBC.INI"  'registry entry for 64-bit windows
        regSubKey = regKey.OpenSubKey(strOdbcPath)
        If regSubKey Is Nothing Then
            strOdbcPath = "SOFTWARE\\ODBC\\ODBC.INI"  'registry entry for 32-bit windows
            regSubKey = regKey.OpenSubKey(strOdbcPath)
        End If

        arrSubKeys = regSubKey.GetSubKeyNames()
        For Each strKey In arrSubKeys
            If strKey.Length >= 4 Then
                ' Matching ignores case, so "PCM Sales" is listed as "Sales"; "pcmd Sales" fails
                ' here because its fourth character is "d".
                If strKey.Substring(0, 4).ToLower = "pcm " Then
                    cboDatabase.Items.Add(Trim(strKey.Substring(4)))
                End If
            End If
            If strKey.Length >= 5 Then
                If strKey.Substring(0, 5).ToLower = "pcmd " Then
                    Dim index As Integer = cboDatabase.Items.Add(Trim(strKey.Substring(5)))
                    ' Each "pcmd " entry becomes the selection, so when there are several, the
                    ' last one found wins.
                    cboDatabase.SelectedIndex = index
                End If
            End If
        Next
        regSubKey.Close()
    End Sub
    Private Sub btnOkay_Click(sender As System.Object, e As System.EventArgs) Handles btnOkay.Click
        ' Cleared on every click, so the flag reflects only the latest attempt.
        blnConnectionError = False

        If Len(cboDatabase.Text) > 0 Then
            gSql.strDatabase = cboDatabase.Text
            gSql.strUserID = txtUserID.Text
            gSql.strUserPWD = txtUserPWD.Text

            Try
                Dim regKey As Microsoft.Win32.RegistryKey
                Dim regSubKey As Microsoft.Win32.RegistryKey
                regKey = Microsoft.Win32.Registry.LocalMachine
                ' Rebuilds the key name from the stripped display name, trying the "pcm " form
                ' before the "pcmd " form.
                regSubKey = regKey.OpenSubKey(strOdbcPath & "\\pcm " & gSql.strDatabase)
                If regSubKey Is Nothing Then
                    regSubKey = regKey.OpenSubKey(strOdbcPath & "\\pcmd " & gSql.strDatabase)
                End If
                gSql.strServer = regSubKey.GetValue("Server").ToString
                ' Replaces the displayed name with the DSN's own Database value.
                gSql.strDatabase = regSubKey.GetValue("Database").ToString
                ' A DSN for a SQL Server login may hold no Trusted_Connection value.
                gSql.strTrusted = regSubKey.GetValue("Trusted_Connection", "No").ToString
                regSubKey.Close()
                regKey.Close()

                gSql.Connect(gSql.strServer, gSql.strDatabase, gSql.strTrusted, gSql.strUserID, gSql.strUserPWD)
                ' A failure reported by gSql without an exception still sets the form's flag.
                If gSql.blnDatabaseError Then blnConnectionError = True

            Catch err As Exception
                MsgBox("Error: Data Base Connection" & vbCrLf & err.Message, MsgBoxStyle.Critical, "Connection Error")
                blnConnectionError = True
            End Try
        End If
    End Sub

    Private Sub abctLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles abctLinkLabel.LinkClicked
        System.Diagnostics.Process.Start("http://brivelix.com")
    End Sub

    Private Sub frmConnect_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Database"
        lblTitle.Text = Application.ProductName
        lblVersion.Text = "Version: " & Application.ProductVersion

        ' Cleared first so a reload does not list entries twice.
        cboDatabase.Items.Clear()
        cboDatabase.Text = ""

        GetUserSystemDSN()

    End Sub
End Class
