Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json.Linq

''' <summary>
''' Each test runs the program's forms on the one forms' thread, against a database stand-in loaded
''' fresh from its data file, and answers the dialogs that the program shows.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Const Database As String = "http://127.0.0.1:18471/"
    Private ReadOnly server As FirebaseServer.DatabaseServer
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents answerer As System.Windows.Forms.Timer

    ''' <summary>The text of each message dialog, in the order shown.</summary>
    Protected ReadOnly Shown As New List(Of String)
    ''' <summary>The text of each message dialog shown from a thread other than the forms' thread.</summary>
    Protected ReadOnly ShownOffThread As New List(Of String)
    ''' <summary>The answer that each message dialog gets.</summary>
    Protected Reply As DialogResult = DialogResult.Yes
    ''' <summary>The folder that the folder picker is answered with.</summary>
    Protected PickedFolder As String
    ''' <summary>Called with each message dialog's text while it is open.</summary>
    Protected WhileShown As Action(Of String) = Sub(text)
                                               End Sub

    Protected Sub New()
        server = New FirebaseServer.DatabaseServer(18471, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.json"))
        server.Start()
        Environment.SetEnvironmentVariable("WELBEVAN_DATABASE", Database)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopDatabase()
    End Sub

    Protected Sub StopDatabase()
        server.Stop()
    End Sub

    Friend Shared ReadOnly Property Forms As Global.WelbeVan.My.MyProject.MyForms
        Get
            Return Global.WelbeVan.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The one thread that runs the forms of every test, as the program runs its forms on one:
    ''' Mono's Windows Forms send a worker's completion to the first thread that made a form.
    ''' </summary>
    Private Shared ReadOnly work As New BlockingCollection(Of Action)

    Shared Sub New()
        Dim formsThread As New Thread(
            Sub()
                For Each item In work.GetConsumingEnumerable()
                    item()
                Next
            End Sub) With {.IsBackground = True}
        formsThread.SetApartmentState(ApartmentState.STA)
        formsThread.Start()
    End Sub

    ''' <summary>Runs body on the forms' thread, then closes the forms that it opened.</summary>
    Protected Sub OnUiThread(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            work.Add(
                Sub()
                    answerer = New System.Windows.Forms.Timer With {.Interval = 50}
                    answerer.Start()
                    Try
                        body()
                    Catch ex As Exception
                        failure = ExceptionDispatchInfo.Capture(ex)
                    Finally
                        answerer.Dispose()
                        Forms.Login = Nothing
                        Forms.Main = Nothing
                        Forms.AdminMain = Nothing
                        done.Set()
                    End Try
                End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each form In Application.OpenForms.Cast(Of Form).Where(Function(f) Not answered.Contains(f)).ToList()
            Select Case form.GetType().Name
                Case "MessageBoxForm"
                    answered.Add(form)
                    Shown.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                    WhileShown(Shown.Last())
                    If form.InvokeRequired Then ShownOffThread.Add(Shown.Last())
                    form.DialogResult = Reply
                Case "DialogForm"
                    answered.Add(form)
                    Dim tree = form.Controls.OfType(Of TreeView)().Single()
                    Dim picker = CType(tree.GetType().GetField("parentDialog", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(tree), FolderBrowserDialog)
                    picker.SelectedPath = PickedFolder
                    form.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Select
        Next
    End Sub

    Protected Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim giveUp = DateTime.Now.AddSeconds(30)
        While Not condition()
            If DateTime.Now > giveUp Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Shows the start form and signs in with the given name and password.</summary>
    Protected Shared Function SignIn(name As String, password As String) As Global.WelbeVan.Login
        Dim login = Forms.Login
        login.Show()
        login.Guna2TextBox1.Text = name
        login.Guna2TextBox2.Text = password
        login.Guna2GradientButton1.PerformClick()
        Return login
    End Function

    ''' <summary>The TID of each row of the records grid, in the grid's order.</summary>
    Protected Shared Function Listed(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(11).Value)).ToArray()
    End Function

    Protected Shared Function Read(node As String) As JToken
        Using web As New WebClient With {.Encoding = Encoding.UTF8}
            Return JToken.Parse(web.DownloadString(Database & node & ".json"))
        End Using
    End Function
End Class
