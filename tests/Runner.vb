Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports MainForm = WebradioS.WebradioS

' Runs every Public Shared Sub of the classes named *Tests on the UI thread, each against a new
' default instance of the main form in a new working folder, and prints "N passed, N failed".
Module Runner

    Friend Stream As LocalStream
    Friend ReadOnly ClosedPort As String = "http://127.0.0.1:" & FreePort() & "/"

    <STAThread()>
    Function Main(ByVal args As String()) As Integer
        Stream = New LocalStream()
        Dim passed As Integer = 0, failed As Integer = 0
        For Each type As Type In GetType(Runner).Assembly.GetTypes()
            If Not type.Name.EndsWith("Tests") Then Continue For
            For Each test As MethodInfo In type.GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
                If args.Length > 0 AndAlso Array.IndexOf(args, test.Name) < 0 Then Continue For
                Try
                    test.Invoke(Nothing, Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & type.Name & "." & test.Name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & type.Name & "." & test.Name & ": " & ex.InnerException.ToString())
                End Try
                CloseForms()
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    ' Starts the program's main form as the program does, in a new working folder with empty
    ' settings; playlist, when given, is written to WebradioS.cfg first.
    Function StartForm(Optional ByVal playlist As String = Nothing, Optional ByVal lastStream As String = "") As MainForm
        Dim folder As String = Path.Combine(Path.GetTempPath(), "WebradioS.Tests", Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        If playlist IsNot Nothing Then File.WriteAllText("WebradioS.cfg", playlist)
        WebRequest.DefaultWebProxy = New WebProxy(Stream.Url)
        With Global.WebradioS.My.MySettings.Default
            .Save2 = lastStream
            .Save3 = ""
            .Save4 = ""
            .Save()
        End With
        Return StartAgain()
    End Function

    ' Starts the main form again in the same working folder, as the program's next start does.
    Function StartAgain() As MainForm
        CloseForms()
        Dim form As MainForm = Global.WebradioS.My.MyProject.Forms.WebradioS
        form.Show()
        Pump(300)
        Return form
    End Function

    Sub CloseForms()
        Global.WebradioS.My.MyProject.Forms.RadioplayerInformationen = Nothing
        Global.WebradioS.My.MyProject.Forms.WebradioS = Nothing
        Pump(50)
    End Sub

    Sub Pump(ByVal milliseconds As Integer)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ' Lets the program run until condition holds; fails with message after milliseconds.
    Sub WaitFor(ByVal condition As Func(Of Boolean), ByVal message As String, Optional ByVal milliseconds As Integer = 5000)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > milliseconds Then Throw New Exception("timed out: " & message)
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Sub Check(ByVal condition As Boolean, ByVal message As String)
        If Not condition Then Throw New Exception(message)
    End Sub

    Sub Equal(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & ": expected <" & CStr(expected.ToString()) & "> but was <" & If(actual Is Nothing, "Nothing", actual.ToString()) & ">")
    End Sub

    ' Raises an event of a control the way the user's input does, through its protected On... method.
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

End Module

' A local web-radio stream: answers every request, also as the proxy for any station address, with
' icy headers (no bitrate for an address holding "ohne-bitrate"), one block of audio bytes and a
' metadata block, then closes.
Class LocalStream
    Public ReadOnly Url As String
    Public Requests As Integer
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)

    Public Sub New()
        listener.Start()
        Url = "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port & "/"
        Dim accepting As New Thread(AddressOf Accept)
        accepting.IsBackground = True
        accepting.Start()
    End Sub

    Private Sub Accept()
        Do
            Try
                Serve(listener.AcceptTcpClient())
            Catch ex As IOException
            End Try
        Loop
    End Sub

    Private Sub Serve(ByVal connection As TcpClient)
        Using client As TcpClient = connection, net As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(net, Encoding.ASCII)
            Dim request As String = reader.ReadLine()
            Do While reader.ReadLine() <> ""
            Loop
            Interlocked.Increment(Requests)
            Dim metadata As String = "StreamTitle='Testartist - Testtitle';"
            metadata = metadata.PadRight(CInt(Math.Ceiling(metadata.Length / 16)) * 16, ChrW(0))
            Dim answer As New MemoryStream()
            Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: audio/mpeg" & vbCrLf &
                "icy-name: Teststation" & vbCrLf & "icy-genre: Testgenre" & vbCrLf & If(request.Contains("ohne-bitrate"), "", "icy-br: 128" & vbCrLf) & "icy-metaint: 16" & vbCrLf & vbCrLf)
            answer.Write(head, 0, head.Length)
            answer.Write(New Byte(15) {}, 0, 16)
            answer.WriteByte(CByte(metadata.Length \ 16))
            answer.Write(Encoding.ASCII.GetBytes(metadata), 0, metadata.Length)
            net.Write(answer.ToArray(), 0, CInt(answer.Length))
        End Using
    End Sub
End Class
