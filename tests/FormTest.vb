' Each test runs Form1 in a temporary folder that holds a fresh copy of the data folder,
' as the program runs from a folder that holds C:/Program Files/Radio Smart/data/ (MONO_IOMAP=all).
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>
    ''' Caption of the language button while the interface is English. Storing it as the language
    ''' setting makes a new main form start in English.
    ''' </summary>
    Protected Const English As String = "التبديل إلى العربية"
    ''' <summary>
    ''' Arabic status text shown when a station's URL cannot be opened.
    ''' </summary>
    Protected Const NotAvailable As String = "الإذاعة غير متوفرة حاليا • حاول في وقت آخر"
    ''' <summary>
    ''' A new random folder for each test instance; Dispose deletes it.
    ''' </summary>
    Protected ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly forms As New List(Of Form)

    Public Sub New()
        ' The data files sit beside the test binaries under a folder named after the program's
        ' fixed Windows path. They are copied to the same relative place under the temporary
        ' folder, and the current folder moves there.
        Dim data As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "C:/Program Files/Radio Smart/data")
        Directory.CreateDirectory(DataFile(""))
        For Each f As String In Directory.GetFiles(data)
            File.Copy(f, DataFile(Path.GetFileName(f)))
        Next
        Environment.CurrentDirectory = folder
        ' Settings are shared across tests, so each test resets them to an Arabic start at 50%
        ' volume.
        Radio_Smart.My.MySettings.Default.language = "Switch to English"
        Radio_Smart.My.MySettings.Default.MyValue = 50
    End Sub

    ''' <summary>
    ''' DataFile("") gives the data folder itself.
    ''' </summary>
    Protected Function DataFile(ByVal name As String) As String
        Return Path.Combine(folder, "C:/Program Files/Radio Smart/data", name)
    End Function

    ''' <summary>
    ''' Appends one line to each of the four user files, keeping them aligned so one station has the
    ''' same index in every list.
    ''' </summary>
    Protected Sub AddUserStation(ByVal name As String, ByVal url As String, ByVal state As String, ByVal link As String)
        File.AppendAllText(DataFile("newnames.smr"), name & vbLf)
        File.AppendAllText(DataFile("newurls.smr"), url & vbLf)
        File.AppendAllText(DataFile("newstates.smr"), state & vbLf)
        File.AppendAllText(DataFile("newlinks.smr"), link & vbLf)
    End Sub

    Protected Function Start() As Form1
        Dim form As New Form1
        ' Tracked so Dispose closes every main form a test opens, including second starts.
        forms.Add(form)
        form.Show()
        Return form
    End Function

    ' Clicks button and runs handler on the dialog (or message box) that it opens, inside its modal loop.
    Protected Sub ClickWithDialog(ByVal button As Button, ByVal handler As Action(Of Form))
        ' PerformClick blocks inside the modal loop of the dialog it opens. The timer still ticks
        ' in that loop and passes the first visible form that is not a main form to handler. It
        ' stops first, so handler runs only once.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Visible AndAlso TypeOf f IsNot Form1 Then
                                           timer.Stop()
                                           handler(f)
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
    End Sub

    ''' <summary>
    ''' Calls a protected On... method by name through reflection to raise events such as Scroll or
    ''' MouseClick that have no public trigger.
    ''' </summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    Protected Shared Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    ' The stand-in lists server (stubs/ListsServer), run once on a free port of this machine.
    Private Shared serverPort As Integer

    ''' <summary>
    ''' Binding to port 0 lets the system choose a free port, which is read and released for the
    ''' server. The server runs on a background thread and gets half a second to start listening.
    ''' Later calls reuse it through serverPort.
    ''' </summary>
    Protected Shared Function ListsServerPort() As Integer
        If serverPort = 0 Then
            Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            serverPort = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
            Dim server As Reflection.Assembly = Reflection.Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ListsServer.exe"))
            Dim args As String() = {Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lists"), serverPort.ToString()}
            Dim thread As New Threading.Thread(Sub() server.EntryPoint.Invoke(Nothing, New Object() {args})) With {.IsBackground = True}
            thread.Start()
            Threading.Thread.Sleep(500)
        End If
        Return serverPort
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In forms
            f.Dispose()
        Next
        ' The current folder leaves the temporary folder before that folder is deleted
        ' recursively.
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(folder, True)
    End Sub
End Class
