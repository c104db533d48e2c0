Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a program folder without the program's files, a thread of its own for
''' each run (My.Forms keeps one set of default instances a thread, so each run starts with new
''' forms), clicks, and answers to MsgBox.
''' </summary>
Module Harness

    Function Home() As customhomepage
        Return IE9_Tweaker_Plus.My.MyProject.Forms.customhomepage
    End Function

    Function List() As urllist
        Return IE9_Tweaker_Plus.My.MyProject.Forms.urllist
    End Function

    ''' <summary>The program's folder; its files are named after it (see shared/NOTES.md).</summary>
    Function InProgram(ByVal name As String) As String
        Return Application.StartupPath & name
    End Function

    ''' <summary>Removes Settings.txt and Webpage Files, as on a machine where the program never ran.</summary>
    Sub NewProgramFolder()
        For Each entry As String In Directory.GetFileSystemEntries(Path.GetDirectoryName(Application.StartupPath))
            If entry.StartsWith(Application.StartupPath & "\") Then
                If Directory.Exists(entry) Then
                    Directory.Delete(entry, True)
                Else
                    File.Delete(entry)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Serves picture at address & "sky.jpg" on 127.0.0.1 and answers 404 for any other path;
    ''' returns address.
    ''' </summary>
    Function Serve(ByVal picture As Byte()) As String
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim address As String = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port & "/"
        probe.Stop()
        Dim listener As New Net.HttpListener()
        listener.Prefixes.Add(address)
        listener.Start()
        Dim answer As AsyncCallback = Nothing
        answer = Sub(result)
                     Dim context As Net.HttpListenerContext = listener.EndGetContext(result)
                     listener.BeginGetContext(answer, Nothing)
                     If context.Request.Url.AbsolutePath = "/sky.jpg" Then
                         context.Response.OutputStream.Write(picture, 0, picture.Length)
                     Else
                         context.Response.StatusCode = 404
                     End If
                     context.Response.Close()
                 End Sub
        listener.BeginGetContext(answer, Nothing)
        Return address
    End Function

    Sub OnNewThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim run As New Thread(Sub()
                                  Try
                                      body()
                                  Catch ex As Exception
                                      failure = ex
                                  End Try
                              End Sub)
        run.SetApartmentState(ApartmentState.STA)
        run.Start()
        run.Join()
        If failure IsNot Nothing Then
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    ''' <summary>Starts the program as Sub Main does, without waiting: Show raises Load.</summary>
    Sub Start()
        Home.Show()
    End Sub

    Sub Add(ByVal name As String, ByVal address As String)
        Home.txtname.Text = name
        Home.cbourl.Text = address
        Home.btnadd.PerformClick()
    End Sub

    ''' <summary>Create, then the page it wrote.</summary>
    Function Create() As String
        Home.btnapply.PerformClick()
        Return File.ReadAllText(InProgram("\Webpage Files\Homepage.htm"))
    End Function

    Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Closes every message box that opens on this thread from now on, keeping its text.</summary>
    Function AnswerMessages() As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer()
        timer.Interval = 50
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.GetType().Name.Contains("MessageBox") Then
                                           texts.Add(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                                           open.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return texts
    End Function
End Module

''' <summary>
''' Each test begins and ends with a program folder without the program's files. Under dotnet test
''' that folder is the test host's, Application.StartupPath.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Sub New()
        NewProgramFolder()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        NewProgramFolder()
    End Sub
End Class
