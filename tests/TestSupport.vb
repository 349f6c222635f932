Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' Starts the SQL Server stand-in once for the whole run, on a fresh data folder and the port that
''' App.config names, and stops it at the end.
''' </summary>
Public Class ServerFixture
    Implements IDisposable

    Public Shared ReadOnly Root As String = FindRoot()
    Private ReadOnly server As Process
    Private ReadOnly programData As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "Data")
    Private madeProgramData As Boolean
    Private ReadOnly dataFolder As String = Path.Combine(Path.GetTempPath(), "ms-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' Under the test host the program's settings don't read this assembly's copy of App.config: hand them its strings.
        For Each setting As System.Configuration.ConnectionStringSettings In System.Configuration.ConfigurationManager.ConnectionStrings
            If setting.Name.StartsWith("MaintainanceScheduler.My.MySettings.") Then Global.MaintainanceScheduler.My.MySettings.Default(setting.Name.Substring(36)) = setting.ConnectionString
        Next
        Directory.CreateDirectory(dataFolder)
        Dim port = New SqlConnectionStringBuilder(Global.MaintainanceScheduler.My.MySettings.Default.msDataConnectionString).DataSource.Split(","c)(1)
        Dim exe = Path.Combine(Root, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe")
        Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""", exe, port, dataFolder, Path.Combine(Root, "src", "Data"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        server = Process.Start(info)
        Do
            Dim line = server.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New InvalidOperationException("the SQL Server stand-in did not start")
            If line.StartsWith("listening") Then Exit Do
        Loop
        ' The program keeps documents in Data\Documents beside Application.ExecutablePath: here the test host's exe.
        If Not Directory.Exists(programData) Then
            Directory.CreateDirectory(Path.Combine(programData, "Documents"))
            madeProgramData = True
        End If
    End Sub

    Private Shared Function FindRoot() As String
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "MaintainanceScheduler.sln"))
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return dir
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        Directory.Delete(dataFolder, True)
        If madeProgramData Then Directory.Delete(programData, True)
    End Sub
End Class

<CollectionDefinition("program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ServerFixture)
End Class

''' <summary>The program's forms, its databases and its message boxes, as a test reaches them.</summary>
Friend Module Program

    ''' <summary>The program's own default form instances (My.Forms).</summary>
    Public ReadOnly Property Forms As Global.MaintainanceScheduler.My.MyProject.MyForms
        Get
            Return Global.MaintainanceScheduler.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs a query on one of the program's databases, by its My.Settings connection name.</summary>
    Public Function Query(setting As String, sql As String, ParamArray values() As Object) As DataTable
        Using connection As New SqlConnection(CStr(Global.MaintainanceScheduler.My.MySettings.Default(setting)))
            Dim command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable
            Call New SqlDataAdapter(command).Fill(table)
            Return table
        End Using
    End Function

    ''' <summary>Runs action, closes every message box it shows, and returns their texts.</summary>
    Public Function Answer(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        WhileShown("MessageBoxForm", action,
            Sub(box)
                texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Close()
            End Sub)
        Return texts
    End Function

    ''' <summary>Puts three new people in the staff list (contact), each named by their ID, and returns their names.</summary>
    Public Function NewStaff() As String()
        Dim people = Enumerable.Range(1, 3).Select(Function(n) "Staff " & Guid.NewGuid().ToString("N")).ToArray()
        For Each person In people
            Query("msContactConnectionString", "INSERT INTO contact (refid, name) VALUES (@p0, @p0)", person)
        Next
        Return people
    End Function

    ''' <summary>Runs action; answers each file dialog it shows with path (Nothing cancels it), as a user types it and clicks its button.</summary>
    Public Sub Choose(path As String, action As Action)
        Dim field = Function(o As Object, type As Type, name As String) type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
        WhileShown("DialogForm", action,
            Sub(box)
                Dim dialog = field(box, box.GetType(), "owner")
                Dim view = field(dialog, GetType(FileDialog), "mwfFileView")
                ' Mono fills the list in the background, then starts a thread that draws the images' thumbnails and holds
                ' its lock while it waits for this thread; closing the dialog takes the same lock. So answer once the
                ' list is filled, and only while holding that lock.
                Dim thumbnails = field(view, view.GetType(), "thumbCreator")
                If thumbnails Is Nothing Then Return
                Dim lock = field(thumbnails, thumbnails.GetType(), "lockobject")
                If Not Threading.Monitor.TryEnter(lock) Then Return
                Try
                    If path Is Nothing Then
                        CType(field(dialog, GetType(FileDialog), "cancelButton"), Button).PerformClick()
                    Else
                        CType(field(dialog, GetType(FileDialog), "fileNameComboBox"), ComboBox).Text = path
                        CType(field(dialog, GetType(FileDialog), "openSaveButton"), Button).PerformClick()
                    End If
                Finally
                    Threading.Monitor.Exit(lock)
                End Try
            End Sub)
    End Sub

    ''' <summary>
    ''' Runs action; every 50 ms while it runs, hands each open form of the named (Mono) type to answer. A form still
    ''' open after 10 s of this is closed and the test fails.
    ''' </summary>
    Private Sub WhileShown(typeName As String, action As Action, answer As Action(Of Form))
        Dim ticks = 0
        Dim busy = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' An answer may open a modal loop (a message box) in which this timer ticks again.
                If busy Then Return
                busy = True
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = typeName).ToList()
                    ticks += 1
                    If ticks >= 200 Then box.Close() Else answer(box)
                Next
                busy = False
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        If ticks >= 200 Then Throw New TimeoutException(typeName & " could not be answered within 10 s")
    End Sub

    ''' <summary>Closes every form the program has open, so the next test starts from fresh instances.</summary>
    Public Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Module

''' <summary>A user's clicks on a link or on a grid row, which have no PerformClick, and what a grid lists.</summary>
Friend Module Clicks
    Public Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Makes the first row whose cell in column holds value the grid's current row.</summary>
    Public Sub SelectRow(grid As DataGridView, column As Object, value As String)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) value.Equals(r.Cells(column).Value)).Cells(column)
    End Sub

    Public Sub ClickRow(grid As DataGridView, column As Integer, value As String)
        SelectRow(grid, column, value)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub

    ''' <summary>Whether some row's cell in column holds value.</summary>
    Public Function Shows(grid As DataGridView, column As Object, value As String) As Boolean
        Return grid.Rows.Cast(Of DataGridViewRow)().Any(Function(r) value.Equals(r.Cells(column).Value))
    End Function
End Module
