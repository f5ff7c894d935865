Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports AmazonECS

''' <summary>
''' Runs MainForm as the program does: a disc in the stand-in drive, the user's settings from
''' their defaults, and a watcher that answers the modal dialogs that the form opens.
''' </summary>
Friend Class Desk
    Implements IDisposable

    ''' <summary>Caption and text of each message box, closed as it came up.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Called once with the next modal dialog that is not a message box.</summary>
    Public OnDialog As Action(Of Form)
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public Form As MainForm
    Private ProductService As EcsServer
    Private Seen As Form
    Private WithEvents Watcher As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("DISCINSERT_DISC", Path.Combine(Folder, "disc.txt"))
        My.Settings.Reset()
        My.Settings.DefaultDiscDrive = "E"
        ' No request leaves this machine: a closed local port unless a test names another proxy.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:9")
        Watcher.Start()
    End Sub

    ''' <summary>Starts the stand-in of the product web service and makes it the proxy.</summary>
    Public Sub StartProductService()
        ProductService = New EcsServer(0)
        Dim Serving As New Thread(AddressOf ProductService.Serve) With {.IsBackground = True}
        Serving.Start()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & ProductService.Port)
    End Sub

    Public Sub InsertDisc(ByVal ParamArray Lines() As String)
        File.WriteAllLines(Path.Combine(Folder, "disc.txt"), Lines)
    End Sub

    ''' <summary>One of the sample discs shipped under stubs/discs.</summary>
    Public Sub InsertSampleDisc(ByVal Name As String)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "discs", Name & ".txt"), Path.Combine(Folder, "disc.txt"), True)
    End Sub

    Public Function Open() As MainForm
        Form = New MainForm()
        Form.Show()
        Return Form
    End Function

    Public Function Open(ByVal Until As Func(Of MainForm, Boolean)) As MainForm
        Open()
        WaitFor(Function() Until(Form))
        Return Form
    End Function

    ''' <summary>
    ''' A command line that writes its arguments to a file in the test's folder, then sleeps.
    ''' </summary>
    Public Function Recorder(ByVal Output As String, ByVal Arguments As String, Optional ByVal ExitCode As Integer = 0) As String
        Return "-c ""echo " & Arguments & " > " & Path.Combine(Folder, Output) & "; sleep 1; exit " & ExitCode & """"
    End Function

    Public Function Recorded(ByVal Output As String) As String
        Dim File As String = Path.Combine(Folder, Output)
        WaitFor(Function() IO.File.Exists(File) AndAlso IO.File.ReadAllText(File).EndsWith(vbLf))
        Return IO.File.ReadAllText(File).TrimEnd()
    End Function

    Public Sub WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 20)
        Dim Deadline As DateTime = DateTime.Now.AddSeconds(Seconds)
        Do Until Condition()
            If DateTime.Now > Deadline Then Throw New TimeoutException("Messages: " & String.Join(" | ", Messages))
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Reads a private field of the form.</summary>
    Public Function Field(ByVal Name As String) As Object
        Return GetType(MainForm).GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form)
    End Function

    Private Sub Watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watcher.Tick
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not Dialog.Modal OrElse Not Dialog.Visible Then Continue For
            Dim Text As FieldInfo = Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If Text IsNot Nothing Then
                Messages.Add(Dialog.Text & ": " & CStr(Text.GetValue(Dialog)))
                Dialog.Close()
            ElseIf OnDialog IsNot Nothing AndAlso Dialog IsNot Seen Then
                ' A dialog is handed on at the tick after it opened, once its Load has run.
                Seen = Dialog
            ElseIf OnDialog IsNot Nothing Then
                Dim Handler As Action(Of Form) = OnDialog
                OnDialog = Nothing
                Handler(Dialog)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watcher.Stop()
        If Form IsNot Nothing Then
            ' The box art search ends by handing its result to the form, so the form waits for it.
            Dim BoxArtSearch As Thread = Field("loadBoxArtThread")
            If BoxArtSearch IsNot Nothing Then WaitFor(Function() Not BoxArtSearch.IsAlive)
            Form.Close()
            Form.Dispose()
        End If
        If ProductService IsNot Nothing Then ProductService.Dispose()
        Environment.SetEnvironmentVariable("DISCINSERT_DISC", Nothing)
        Directory.Delete(Folder, True)
    End Sub
End Class
