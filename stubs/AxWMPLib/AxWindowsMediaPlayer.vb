' Stand-in for the Windows Media Player ActiveX control (AxWMPLib and WMPLib), which is COM and not to
' be had here. Setting URL opens the stream for real with WebRequest (so the standard proxy setting
' applies), reads its headers and first metadata block off the UI thread, then closes it. It keeps the
' play state, position and volume, and raises MediaError when the stream cannot be opened. It decodes
' and plays no audio. The media name is the address's file name until the stream sends its own, so an
' address without one has an empty name while it loads; a stream that sends no bitrate has none.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms

Namespace WMPLib

    Public Interface IWMPControls
        Sub play()
        Sub pause()
        Sub [stop]()
        ReadOnly Property currentPosition() As Double
    End Interface

    Public Interface IWMPSettings
        Property volume() As Integer
    End Interface

    Public Interface IWMPMedia
        ReadOnly Property name() As String
        Function getItemInfo(ByVal bstrItemName As String) As String
    End Interface

End Namespace

Namespace AxWMPLib

    Public Class _WMPOCXEvents_MediaErrorEvent
        Public pMediaObject As Object

        Public Sub New(ByVal pMediaObject As Object)
            Me.pMediaObject = pMediaObject
        End Sub
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize, WMPLib.IWMPControls, WMPLib.IWMPSettings

        Public Event MediaError(ByVal sender As Object, ByVal e As _WMPOCXEvents_MediaErrorEvent)

        Private _URL As String = ""
        Private state As String = "Bereit"
        Private opened As Boolean
        Private media As New StreamMedia("")
        Private _volume As Integer = 50
        Private ReadOnly played As New Stopwatch()
        ' Counts the opens; the answer of an older one is dropped.
        Private connection As Integer
        Private uiContext As SynchronizationContext

        ''' <summary>
        ''' Here OcxState is only stored, unlike AxHost, which applies the saved state to the
        ''' control.
        ''' </summary>
        Public Property OcxState() As AxHost.State
        ''' <summary>
        ''' Here fullScreen is only stored and changes nothing on screen, unlike the real player,
        ''' which switches to full-screen display.
        ''' </summary>
        Public Property fullScreen() As Boolean

        ' It shows no picture, so it keeps no window over the controls of the form.
        Public Sub New()
            Visible = False
        End Sub

        ''' <summary>
        ''' This stub's BeginInit does nothing, unlike AxHost, which uses the BeginInit and EndInit
        ''' pair to hold back creating the ActiveX control until its properties are set.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' This stub's EndInit does nothing, unlike AxHost, which creates the control here once it
        ''' has a parent.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property URL() As String
            Get
                Return _URL
            End Get
            Set(ByVal value As String)
                Me.stop()
                _URL = If(value, "")
                media = New StreamMedia(_URL)
                If _URL = "" Then state = "Bereit" Else Open()
            End Set
        End Property

        Public ReadOnly Property status() As String
            Get
                If state = "Wiedergabe" Then Return "Wiedergabe von " & media.name
                Return state
            End Get
        End Property

        Public ReadOnly Property Ctlcontrols() As WMPLib.IWMPControls
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property settings() As WMPLib.IWMPSettings
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property currentMedia() As WMPLib.IWMPMedia
            Get
                Return media
            End Get
        End Property

        Public Property volume() As Integer Implements WMPLib.IWMPSettings.volume
            Get
                Return _volume
            End Get
            Set(ByVal value As Integer)
                _volume = Math.Max(0, Math.Min(100, value))
            End Set
        End Property

        Public ReadOnly Property currentPosition() As Double Implements WMPLib.IWMPControls.currentPosition
            Get
                ' The position is the time spent playing, taken from the stopwatch. It is not read
                ' from the stream, unlike the real player, which reports the position in the media
                ' itself.
                Return played.Elapsed.TotalSeconds
            End Get
        End Property

        Public Sub play() Implements WMPLib.IWMPControls.play
            If state = "Angehalten" And opened Then
                state = "Wiedergabe"
                played.Start()
            ElseIf state <> "Wiedergabe" And state <> "Pufferung" And _URL <> "" Then
                Open()
            End If
        End Sub

        Public Sub pause() Implements WMPLib.IWMPControls.pause
            If state = "Pufferung" Then connection += 1
            If state = "Wiedergabe" Or state = "Pufferung" Then
                state = "Angehalten"
                played.Stop()
            End If
        End Sub

        Public Sub [stop]() Implements WMPLib.IWMPControls.stop
            connection += 1
            played.Reset()
            state = "Beendet"
        End Sub

        Private Sub Open()
            connection += 1
            Dim id As Integer = connection
            Dim address As String = _URL
            state = "Pufferung"
            opened = False
            played.Reset()
            uiContext = SynchronizationContext.Current
            ' The request starts once the caller is done, unless it stopped the player meanwhile.
            Post(Sub() If id = connection Then ThreadPool.QueueUserWorkItem(Sub() Fetch(id, address)))
        End Sub

        ' Runs off the UI thread: reads the stream's headers and its first metadata block.
        Private Sub Fetch(ByVal id As Integer, ByVal address As String)
            Dim info As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Try
                Dim request As WebRequest = WebRequest.Create(address)
                request.Headers.Add("Icy-MetaData", "1")
                request.Timeout = 10000
                If TypeOf request Is HttpWebRequest Then CType(request, HttpWebRequest).ReadWriteTimeout = 10000
                Using response As WebResponse = request.GetResponse(), body As Stream = response.GetResponseStream()
                    info("Name") = response.Headers("icy-name")
                    info("WM/Genre") = response.Headers("icy-genre")
                    info("Abstract") = response.Headers("icy-description")
                    If response.Headers("icy-br") <> "" Then info("Bitrate") = CStr(Val(response.Headers("icy-br")) * 1000)
                    Dim metaint As Integer = CInt(Val(response.Headers("icy-metaint")))
                    If metaint > 0 AndAlso ReadBytes(body, metaint).Length = metaint Then
                        Dim length() As Byte = ReadBytes(body, 1)
                        If length.Length = 1 Then ReadTitle(Encoding.UTF8.GetString(ReadBytes(body, length(0) * 16)), info)
                    End If
                End Using
            Catch ex As Exception
                Post(Sub() Failed(id))
                Return
            End Try
            Post(Sub() Connected(id, info))
        End Sub

        ' StreamTitle='Artist - Title'; gives Artist and Title.
        Private Shared Sub ReadTitle(ByVal metadata As String, ByVal info As Dictionary(Of String, String))
            Dim start As Integer = metadata.IndexOf("StreamTitle='")
            If start < 0 Then Return
            start += "StreamTitle='".Length
            Dim finish As Integer = metadata.IndexOf("';", start)
            If finish < 0 Then finish = metadata.TrimEnd(ChrW(0)).LastIndexOf("'")
            If finish < start Then Return
            Dim title As String = metadata.Substring(start, finish - start)
            Dim dash As Integer = title.IndexOf(" - ")
            If dash >= 0 Then
                info("Artist") = title.Substring(0, dash)
                info("Title") = title.Substring(dash + 3)
            Else
                info("Title") = title
            End If
        End Sub

        Private Shared Function ReadBytes(ByVal body As Stream, ByVal count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim done As Integer = 0
            Do While done < count
                Dim n As Integer = body.Read(buffer, done, count - done)
                If n <= 0 Then Exit Do
                done += n
            Loop
            If done < count Then ReDim Preserve buffer(done - 1)
            Return buffer
        End Function

        Private Sub Post(ByVal action As Action)
            If uiContext Is Nothing Then action() Else uiContext.Post(Sub(s) action(), Nothing)
        End Sub

        Private Sub Connected(ByVal id As Integer, ByVal info As Dictionary(Of String, String))
            If id <> connection Then Return
            media.Fill(info)
            opened = True
            state = "Wiedergabe"
            played.Start()
        End Sub

        Private Sub Failed(ByVal id As Integer)
            If id <> connection Then Return
            state = "Fehler"
            RaiseEvent MediaError(Me, New _WMPOCXEvents_MediaErrorEvent(media))
        End Sub

        Private Class StreamMedia
            Implements WMPLib.IWMPMedia

            Private ReadOnly fallbackName As String
            Private info As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

            Public Sub New(ByVal address As String)
                fallbackName = address
                Try
                    Dim uri As New Uri(address)
                    fallbackName = Path.GetFileNameWithoutExtension(uri.AbsolutePath)
                Catch ex As UriFormatException
                End Try
            End Sub

            Public Sub Fill(ByVal received As Dictionary(Of String, String))
                info = received
            End Sub

            Public ReadOnly Property name() As String Implements WMPLib.IWMPMedia.name
                Get
                    If getItemInfo("Name") <> "" Then Return getItemInfo("Name")
                    Return fallbackName
                End Get
            End Property

            Public Function getItemInfo(ByVal bstrItemName As String) As String Implements WMPLib.IWMPMedia.getItemInfo
                Dim value As String = Nothing
                If info.TryGetValue(bstrItemName, value) AndAlso value IsNot Nothing Then Return value
                If bstrItemName = "duration" Then Return "0"
                Return ""
            End Function
        End Class

    End Class

End Namespace
