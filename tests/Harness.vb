Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) on a fresh database for the whole run and points
''' the program's connection setting at it.
''' </summary>
Public Class DatabaseFixture
    Implements IDisposable

    Private ReadOnly server As Process

    Public Sub New()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(root, "CafeManagementSystem.sln"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim dll As String = Directory.GetFiles(Path.Combine(root, "stubs", "SqlServer", "bin"), "SqlServer.dll", SearchOption.AllDirectories).
            OrderByDescending(Function(f) File.GetLastWriteTime(f)).First()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim dbFile As String = Path.Combine(Path.GetTempPath(), "cafedb-test-" & port & ".db")
        File.Delete(dbFile)
        Dim info As New ProcessStartInfo("dotnet", """" & dll & """ " & port & " """ & dbFile & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        server = Process.Start(info)
        Dim line As String = server.StandardOutput.ReadLine()
        If line Is Nothing OrElse Not line.Contains("listening") Then Throw New InvalidOperationException("SQL Server stand-in did not start: " & line)
        Cafe_Management_System.My.MySettings.Default("cafedbConnectionString") =
            "Data Source=127.0.0.1," & port & ";Initial Catalog=cafedb;User ID=cafe;Password=cafe"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
    End Sub
End Class

<CollectionDefinition("cafe")>
Public Class CafeCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class

''' <summary>Runs SQL against the test database, with values as parameters @p0, @p1, ...</summary>
Public Module Db
    Private Function Command(sql As String, values() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, New SqlConnection(Cafe_Management_System.My.Settings.cafedbConnectionString))
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function

    Public Function Table(sql As String, ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Call New SqlDataAdapter(Command(sql, values)).Fill(dt)
        Return dt
    End Function

    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Dim dt As DataTable = Table(sql, values)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    Public Sub Exec(sql As String, ParamArray values() As Object)
        Using cmd As SqlCommand = Command(sql, values)
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
            cmd.Connection.Close()
        End Using
    End Sub

    ''' <summary>Empties what tests write, keeping the seeded employee and the free cafe tables.</summary>
    Public Sub Reset()
        Exec("delete from payment; delete from ordertbl; delete from bill; delete from customertbl; delete from producttbl; delete from cattbl; " &
             "update employee set login = 0; update cafeTable set tableStatus = 0, tableTime = null")
    End Sub

    Public Sub LogIn()
        Exec("update employee set login = 1 where empEmail = @p0", Employee.Email)
    End Sub
End Module

''' <summary>The employee that the schema seeds.</summary>
Public Module Employee
    Public Const Email As String = "admin@cafe.com"
    Public Const Code As String = "1234"
End Module

''' <summary>
''' Answers modal dialogs as a user would: each newly opened modal form goes to the next queued
''' handler; a message box with none queued is recorded and closed with its first button, and any
''' other modal form is closed.
''' </summary>
Public Module Dialogs
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly handlers As New Queue(Of Action(Of Form))
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents timer As System.Windows.Forms.Timer

    Sub Start()
        Messages.Clear()
        handlers.Clear()
        seen.Clear()
        If timer Is Nothing Then timer = New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
    End Sub

    ''' <summary>The next modal form that opens is handed to this handler.</summary>
    Public Sub OnNext(Of T As Form)(handler As Action(Of T))
        handlers.Enqueue(Sub(f) handler(CType(f, T)))
    End Sub

    ''' <summary>The next modal form, a message box, is answered with this button (OK, Yes, No).</summary>
    Public Sub Answer(button As String)
        handlers.Enqueue(Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick())
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse seen.Contains(f) Then Continue For
            seen.Add(f)
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(f)))
            Dim handler As Action(Of Form)
            If handlers.Count > 0 Then
                handler = handlers.Dequeue()
            ElseIf text IsNot Nothing Then
                handler = Sub(box) box.Controls.OfType(Of Button)().First().PerformClick()
            Else
                handler = Sub(form) form.Close()
            End If
            ' Run later from the message loop, so a dialog the handler opens is answered too.
            f.BeginInvoke(handler, f)
        Next
    End Sub
End Module

''' <summary>
''' Runs each test on one long-lived UI thread, as the program's forms all live on one thread, with
''' the program's default form instances disposed and the database emptied first.
''' </summary>
Public Module Ui
    Private ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private thread As Thread

    Public Sub Run(body As Action)
        If thread Is Nothing Then
            thread = New Thread(Sub()
                                    For Each item As Action In work.GetConsumingEnumerable()
                                        item()
                                    Next
                                End Sub) With {.IsBackground = True}
            thread.SetApartmentState(ApartmentState.STA)
            thread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        work.Add(Sub()
                     Try
                         DisposeForms()
                         Dialogs.Start()
                         Db.Reset()
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("the test's UI work did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the message loop run, so queued dialog answers and paints happen.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 300)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Raises a control's event as the user's action would (OnCellClick, OnKeyUp, OnClick).</summary>
    Public Sub Raise(target As Control, name As String, e As EventArgs)
        target.GetType().GetMethod("On" & name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Private Sub DisposeForms()
        Dim forms As Object = Cafe_Management_System.My.MyProject.Forms
        For Each field As FieldInfo In forms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            Dim f As Form = TryCast(field.GetValue(forms), Form)
            If f IsNot Nothing Then f.Dispose()
        Next
    End Sub
End Module
