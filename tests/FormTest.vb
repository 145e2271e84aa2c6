<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test runs in its own temporary working directory, as the program runs in its build output folder.
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly home As String = Environment.CurrentDirectory

    Public Sub New()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EULA_Shareware.txt"), "EULA_Shareware.txt")
    End Sub

    ' Runs the message loop until the condition holds, for ten seconds at most.
    Protected Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim giveUp = Now.AddSeconds(10)
        Do Until condition() OrElse Now > giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ' Answers every request on the services' port with the body, as the news and quote services do, until disposed.
    Protected Shared Function Serve(ByVal body As String) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add(New Uri(ConfigurationManager.AppSettings("NewsService")).GetLeftPart(UriPartial.Authority) & "/")
        listener.Start()
        Dim answer As New Threading.Thread(Sub()
                                               Try
                                                   Do
                                                       listener.GetContext().Response.Close(Text.Encoding.UTF8.GetBytes(body), False)
                                                   Loop
                                               Catch ex As Exception ' the listener is closed
                                               End Try
                                           End Sub)
        answer.IsBackground = True
        answer.Start()
        Return listener
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.First = Nothing
        My.Forms.Splash = Nothing
        My.Forms.EULA = Nothing
        My.Forms.News = Nothing
        My.Forms.main = Nothing
        Environment.CurrentDirectory = home
    End Sub
End Class
