Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program from its entry point, as a user would, on a UI thread of its own and on
''' a fresh database in a folder of its own; then acts on its windows and answers its message
''' boxes. The program's default form instances belong to that thread, so each App starts anew.
''' </summary>
Public NotInheritable Class App
    Implements IDisposable

    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), "economic-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly uiThread As Thread
    Private failure As Exception
    Private ReadOnly loginForm As Form

    Public Sub New()
        Directory.CreateDirectory(DataFolder)
        AppDomain.CurrentDomain.SetData("DataDirectory", DataFolder)
        uiThread = New Thread(AddressOf Run)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        loginForm = WaitFor(Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Name = "LoginForm" AndAlso f.Visible AndAlso IsLoaded(f)))
    End Sub

    Private Sub Run()
        AddHandler Application.ThreadException, Sub(sender, e) failure = e.Exception
        Try
            GetType(Economic.LoginForm).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Catch ex As Exception
            failure = ex
        End Try
    End Sub

    ''' <summary>Polls until the condition gives something, for ten seconds at most.</summary>
    Public Function WaitFor(Of T)(ByVal condition As Func(Of T)) As T
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do
            If failure IsNot Nothing Then Throw New Exception("The program stopped", failure)
            Dim result As T = condition()
            If result IsNot Nothing AndAlso Not result.Equals(False) Then Return result
            If Date.Now > deadline Then Throw New TimeoutException("Timed out waiting")
            Thread.Sleep(50)
        Loop
    End Function

    Public Function Ui(Of T)(ByVal work As Func(Of T)) As T
        Return CType(loginForm.Invoke(work), T)
    End Function

    Public Sub Ui(ByVal work As Action)
        loginForm.Invoke(work)
    End Sub

    ''' <summary>Mono marks a form loaded once its Load handlers have run.</summary>
    Private Shared Function IsLoaded(ByVal form As Form) As Boolean
        Return CBool(GetType(Form).GetField("is_loaded", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
    End Function

    ''' <summary>The visible window of that form class, once it is shown and loaded.</summary>
    Public Function Window(ByVal name As String) As Form
        Return WaitFor(Function() Ui(Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = name AndAlso f.Visible AndAlso IsLoaded(f))))
    End Function

    Public Function IsShown(ByVal name As String) As Boolean
        Return Ui(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType().Name = name AndAlso f.Visible))
    End Function

    Public Function Find(ByVal form As Form, ByVal name As String) As Control
        Return Ui(Function() form.Controls.Find(name, True).Single())
    End Function

    Public Function Text(ByVal form As Form, ByVal name As String) As String
        Return Ui(Function() Find(form, name).Text)
    End Function

    ''' <summary>The values that a list window's grid shows in that column.</summary>
    Public Function Column(ByVal form As Form, ByVal name As String) As String()
        Return Ui(Function() CType(Find(form, "DataGridView1"), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(name).Value)).ToArray())
    End Function

    Public Sub Type(ByVal form As Form, ByVal name As String, ByVal value As String)
        Ui(Sub() Find(form, name).Text = value)
    End Sub

    ''' <summary>Clicks without waiting, since a click may open a modal window.</summary>
    Public Sub Click(ByVal form As Form, ByVal name As String)
        loginForm.BeginInvoke(New Action(Sub() CType(Find(form, name), Button).PerformClick()))
    End Sub

    ''' <summary>Closes a window as its close box would, and waits until the dialog that showed it has returned.</summary>
    Public Sub Close(ByVal form As Form)
        Ui(Sub() form.Close())
        WaitFor(Function() Not Ui(Function() form.Modal))
    End Sub

    ''' <summary>Clicks a menu item of the dashboard by its path of texts, once no dialog holds the dashboard.</summary>
    Public Sub Menu(ByVal ParamArray path() As String)
        Dim dashboard As Form = Window("frmMain")
        WaitFor(Function() Ui(Function() dashboard.Enabled))
        loginForm.BeginInvoke(New Action(
            Sub()
                Dim items As ToolStripItemCollection = CType(Find(dashboard, "MenuStrip1"), MenuStrip).Items
                Dim item As ToolStripMenuItem = Nothing
                For Each caption As String In path
                    item = items.OfType(Of ToolStripMenuItem).Single(Function(i) i.Text.Trim() = caption)
                    items = item.DropDownItems
                Next
                item.PerformClick()
            End Sub))
    End Sub

    ''' <summary>Waits for a message box, answers it with the button of that caption, waits until it has returned and gives its text.</summary>
    Public Function Answer(Optional ByVal button As String = "OK") As String
        Dim box As Form = Window("MessageBoxForm")
        Dim message As String = Ui(Function()
                                       Dim text As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                       box.Controls.OfType(Of Button).Single(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                                       Return text
                                   End Function)
        WaitFor(Function() Not Ui(Function() box.Modal))
        Return message
    End Function

    ''' <summary>Logs in from the Login Form as a user would.</summary>
    Public Sub Login(ByVal user As String, ByVal password As String, ByVal department As String)
        Dim form As Form = Window("LoginForm")
        Type(form, "UserTextField", user)
        Type(form, "passTextField", password)
        Type(form, "departmentTextField", department)
        Click(form, "loginBtn")
    End Sub

    ''' <summary>Runs SQL on the test's own database, for data a test begins with or checks.</summary>
    Public Function Query(ByVal sql As String) As String()
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(DataFolder, "economic_growth.accdb") & ";Journal Mode=WAL")
            connection.Open()
            Using reader As SqliteDataReader = New SqliteCommand(sql, connection).ExecuteReader()
                Dim rows As New List(Of String)
                While reader.Read()
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
                End While
                Return rows.ToArray()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Closes every window and ends the program; what it does meanwhile is no part of a test.
    ''' Mono can leave a dialog that was closed as soon as it showed waiting on its thread, a
    ''' background one, which is then left behind.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If failure IsNot Nothing Then Throw New Exception("The program stopped", failure)
        Ui(Sub()
               For Each form As Form In Application.OpenForms.Cast(Of Form).Reverse().ToArray()
                   form.Close()
               Next
               Application.Exit()
           End Sub)
        uiThread.Join(3000)
    End Sub
End Class
