Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts the stand-in patch server of stubs/ once for all the tests, and points My.Settings.PatchServer at it.
''' </summary>
Public Class StubServer
    Implements IDisposable

    Public ReadOnly Url As String
    Private ReadOnly Server As Process

    Public Sub New()
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root)
        End While
        Server = Process.Start(New ProcessStartInfo("sh", Path.Combine(root, "stubs", "start.sh") & " " & port) With {.UseShellExecute = False})
        Url = "http://127.0.0.1:" & port
        For i = 1 To 100
            Try
                Using client As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>Stops the server and removes the aggames folder that the tests filled beside the test host.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
        If Directory.Exists(Games) Then Directory.Delete(Games, True)
    End Sub
End Class

<CollectionDefinition("ui")>
Public Class UiCollection
    Implements ICollectionFixture(Of StubServer)
End Class

''' <summary>
''' Runs a test as the program runs: on one UI thread for all the tests (Mono's WindowsFormsSynchronizationContext
''' serves the first such thread only), with an empty aggames folder, closing and noting each message box shown.
''' </summary>
Public Module Ui
    Public ReadOnly Games As String = Application.StartupPath & "\aggames"
    Public ReadOnly Models As String = Games & "\counterstrike\cstrike\models"
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Work As Concurrent.BlockingCollection(Of Action) = StartUiThread()

    Private Function StartUiThread() As Concurrent.BlockingCollection(Of Action)
        Dim queue As New Concurrent.BlockingCollection(Of Action)
        Dim thread As New Thread(
            Sub()
                SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                Dim closer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick, Sub()
                                            For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                                Messages.Add(box.Text)
                                                box.Close()
                                            Next
                                        End Sub
                closer.Start()
                For Each item In queue.GetConsumingEnumerable()
                    item()
                Next
            End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return queue
    End Function

    Public Sub Run(server As String, body As Action)
        Global.ObbeRo.My.MySettings.Default("PatchServer") = server
        If Directory.Exists(Games) Then Directory.Delete(Games, True)
        Messages.Clear()
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     For Each form In Application.OpenForms.Cast(Of Form).ToList()
                         form.Dispose()
                     Next
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Raises the control's Click event, as a user's click does.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the UI run until every DownloadBar has closed.</summary>
    Public Sub WaitForDownloads()
        Dim limit = Now.AddSeconds(30)
        While Application.OpenForms.OfType(Of DownloadBar)().Any() AndAlso Now < limit
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Assert.Empty(Application.OpenForms.OfType(Of DownloadBar)())
    End Sub
End Module
