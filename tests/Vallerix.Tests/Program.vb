Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports Vallerix

''' <summary>
''' Starts the SQL Server stand-in on a fresh database once for the run, and drives the program
''' from its start: fmLogin, then fmHome with its menus, as a person would.
''' </summary>
Public Module Program
    Private server As Process

    Public Sub StartDatabase()
        If server IsNot Nothing Then Return
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim folder = Path.Combine(Path.GetTempPath(), "vallerix-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(root, "stubs", "SqlServerStub", "bin", "Debug", "net48", "SqlServerStub.exe") & """") With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True})
        ' The runner unloads the tests' domain before its own process ends.
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub(o, e) server.Kill()
        Do
            Dim line = server.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New Exception("the SQL Server stand-in did not start")
            If line.Contains("listening") Then Exit Do
        Loop
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' Mono's settings provider reads the config of the started program (the test runner), not
        ' this test assembly's, so My.Settings is given the connection string that the config holds.
        Global.Vallerix.My.MySettings.Default("vallerix_dbConnectionString") = Configuration.ConfigurationManager.ConnectionStrings("Vallerix.My.MySettings.vallerix_dbConnectionString").ConnectionString
    End Sub

    ''' <summary>Logs in through the program's main form; the main window, if it opened.</summary>
    Public Function LogIn(username As String, password As String) As fmHome
        Dim loginForm = Global.Vallerix.My.MyProject.Forms.fmLogin
        loginForm.Show()
        loginForm.txtUsername.Text = username
        loginForm.txtPassword.Text = password
        loginForm.btnLogin.PerformClick()
        Return Application.OpenForms.OfType(Of fmHome)().SingleOrDefault()
    End Function

    Public Function Screen(Of T As Form)(home As fmHome) As T
        Return home.MdiChildren.OfType(Of T)().Single()
    End Function

    Public Sub PressEnter(box As Control)
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Types text into a box key by key, as the user's keys would.</summary>
    Public Sub TypeKeys(box As Control, text As String)
        For Each c In text
            Raise(box, "WndProc", Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero))
        Next
    End Sub

    ''' <summary>Clicks the first row whose column holds value.</summary>
    Public Sub ClickRow(grid As DataGridView, columnName As String, value As String)
        Dim row = Column(grid, columnName).IndexOf(value)
        grid.CurrentCell = grid.Rows(row).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(grid.CurrentCell.ColumnIndex, row))
    End Sub

    Public Function Column(grid As DataGridView, name As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(name).Value)).ToList()
    End Function

    ''' <summary>What a report viewer shows: title, the text line(s), each row's cells joined by |.</summary>
    Public Function Rendered(viewer As Control) As (Title As String, Text As String, Rows As List(Of String))
        Dim grid = CType(viewer.Controls("ReportRows"), DataGridView)
        Dim rows = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)))).ToList()
        Return (viewer.Controls("ReportTitle").Text, viewer.Controls("ReportText").Text, rows)
    End Function

    ''' <summary>Raises a control's event, or hands it a window message, as the user's key or click would.</summary>
    Public Sub Raise(target As Control, method As String, e As Object)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub
End Module
