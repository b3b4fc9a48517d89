Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Win32
Imports GalnoRio

''' <summary>
''' A fresh SQL Server stand-in on a free port with a new database file, and its DSN "pcm Test"
''' in the registry.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Public Shared ReadOnly Root As String = FindRoot()
    Public ReadOnly Port As Integer
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N"))
    Private ReadOnly Server As Process

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim info As New ProcessStartInfo("dotnet", String.Format("""{0}"" {1} ""{2}"" ""{3}"" ""{4}""",
            Path.Combine(Root, "stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll"), Port, Path.Combine(Folder, "pcm.db"),
            Path.Combine(Root, "stubs/SqlServer/pcm.sql"), Path.Combine(Root, "src/Procedures/amps.sql")))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Server = Process.Start(info)
        Server.StandardOutput.ReadLine()
        Dim dsn = Registry.LocalMachine.CreateSubKey("SOFTWARE\ODBC\ODBC.INI\pcm Test")
        dsn.SetValue("Server", "localhost," & Port)
        dsn.SetValue("Database", "pcm")
        dsn.SetValue("Trusted_Connection", "No")
        dsn.Close()
    End Sub

    Private Shared Function FindRoot() As String
        Dim folder = Path.GetDirectoryName(GetType(StandIn).Assembly.Location)
        While Not File.Exists(Path.Combine(folder, "GalnoRio.slnx"))
            folder = Path.GetDirectoryName(folder)
        End While
        Return folder
    End Function

    ''' <summary>Runs a query on the stand-in's database as the admin login and returns its first value.</summary>
    Public Function Scalar(sql As String) As Object
        Using cnn As New SqlClient.SqlConnection("Data Source=localhost," & Port & ";Initial Catalog=pcm;User ID=amps_admin;Password=admin;Pooling=false")
            cnn.Open()
            Return New SqlClient.SqlCommand(sql, cnn).ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\ODBC\ODBC.INI\pcm Test")
        If gSql.Connection IsNot Nothing Then gSql.Connection.Close()
        SqlClient.SqlConnection.ClearAllPools()
        Server.Kill()
        Server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' Runs the program's forms on their own STA thread, and answers the dialogs they open, in
''' order, the way a user would. Each dialog's text is kept in Seen.
''' </summary>
Public Class Ui
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly Answered As New HashSet(Of Form)

    ''' <summary>Queues the answer to the next dialog that opens.</summary>
    Public Function Answer(action As Action(Of Form)) As Ui
        Answers.Enqueue(action)
        Return Me
    End Function

    ''' <summary>Answers the login box with a DSN, the test DSN unless told, and a login.</summary>
    Public Function Login(Optional user As String = "amps_admin", Optional password As String = "admin", Optional dsn As String = "test") As Ui
        Return Answer(Sub(f)
                          Dim box = CType(f, frmConnect)
                          box.cboDatabase.SelectedItem = dsn
                          box.txtUserID.Text = user
                          box.txtUserPWD.Text = password
                          box.btnOkay.PerformClick()
                      End Sub)
    End Function

    ''' <summary>Answers a message box with a button.</summary>
    Public Function Press(result As DialogResult) As Ui
        Return Answer(Sub(f) f.DialogResult = result)
    End Function

    ''' <summary>Answers a file dialog with a path and its Save or Open button.</summary>
    Public Function ChooseFile(fileName As String) As Ui
        Return Answer(Sub(f)
                          Controls(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType Is GetType(ComboBox)).Text = fileName
                          Controls(f).OfType(Of Button).First(Function(b) b.Text.Contains("Save") OrElse b.Text.Contains("Open")).PerformClick()
                      End Sub)
    End Function

    Private Shared Iterator Function Controls(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild In Controls(child)
                Yield grandchild
            Next
        Next
    End Function

    ''' <summary>The text a dialog shows: a message box's message, else its title.</summary>
    Private Shared Function DialogText(f As Form) As String
        Dim message = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(message Is Nothing, f.Text, CStr(message.GetValue(f)))
    End Function

    ''' <summary>
    ''' Runs the steps on a new STA thread with a message loop, then checks that every queued
    ''' answer was used. An exception on that thread is thrown here.
    ''' </summary>
    Public Sub Run(steps As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler timer.Tick, AddressOf Tick
                                     timer.Start()
                                     Try
                                         steps()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     timer.Stop()
                                     For Each f In Application.OpenForms.Cast(Of Form).ToList
                                         f.Dispose()
                                     Next
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(TimeSpan.FromSeconds(90)) Then
            worker.Abort()
            Throw New TimeoutException("the forms did not finish; dialogs seen: " & String.Join(" | ", Seen))
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message & " (dialogs seen: " & String.Join(" | ", Seen) & ")", failure)
        Assert.True(Answers.Count = 0, "dialogs that did not open; seen: " & String.Join(" | ", Seen))
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).ToList
            If f.Modal AndAlso f.Visible AndAlso Not Answered.Contains(f) Then
                Answered.Add(f)
                Seen.Add(DialogText(f))
                Dim action = If(Answers.Count > 0, Answers.Dequeue(), Sub(d As Form) d.DialogResult = DialogResult.Cancel)
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 action(f)
                                             Catch ex As Exception
                                                 Seen.Add("answer failed: " & ex.Message)
                                                 f.DialogResult = DialogResult.Cancel
                                             End Try
                                         End Sub))
                Return
            End If
        Next
    End Sub

    ''' <summary>Starts the program's main form as the program does; it shows the login box on Load.</summary>
    Public Shared Function Start() As frmMain
        gblnChanges = False
        gblnCreatePermission = False
        Dim main As New frmMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function
End Class
