' Stand-in for the EthClick board, a PIC microcontroller with Ethernet. It is not the board's
' firmware: it serves the one page that the controller reads, with HttpListener on
' http://127.0.0.1:PORT/. Every request adds one to the count, GET /tN toggles LED bit N, and every
' path answers with the page. Lines on standard input stand for what a person changes on the
' hardware: "adc N" sets the ADC reading (0 to 1023), "buttons N" the push-button byte.
' Start: mono EthClickBoard.exe PORT [ADDRESS], ADDRESS being the board's programmed address.
Imports System.Net

Public Class Board
    Public LEDs As Byte = 0
    Public Buttons As Byte = 0
    Public ADC As Integer = 0
    Public Requests As Integer = 0
    Private ReadOnly Address As String
    Private ReadOnly Listener As New HttpListener

    Public Sub New(ByVal port As Integer, Optional ByVal address As String = "192.168.0.5")
        Me.Address = address
        Listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        Listener.Start()
        Listener.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    ' Takes one line as typed on standard input; anything else is refused.
    Public Function Command(ByVal line As String) As Boolean
        Dim words() As String = line.Trim.Split(" "c)
        Dim value As Integer
        If words.Length <> 2 OrElse Not Integer.TryParse(words(1), value) Then Return False
        SyncLock Me
            If words(0) = "adc" AndAlso value >= 0 AndAlso value <= 1023 Then
                ADC = value
            ElseIf words(0) = "buttons" AndAlso value >= 0 AndAlso value <= 255 Then
                Buttons = CByte(value)
            Else
                Return False
            End If
        End SyncLock
        Return True
    End Function

    Private Sub Serve(ByVal result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = Listener.EndGetContext(result)
        Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
            Return
        End Try
        Listener.BeginGetContext(AddressOf Serve, Nothing)
        Dim path As String = context.Request.Url.AbsolutePath
        Dim page As String
        SyncLock Me
            Requests += 1
            If context.Request.HttpMethod = "GET" AndAlso path.Length = 3 AndAlso path.StartsWith("/t") AndAlso path(2) >= "0"c AndAlso path(2) <= "7"c Then
                LEDs = LEDs Xor CByte(1 << (AscW(path(2)) - AscW("0"c)))
            End If
            page = "<html><head><title>EthClick at " & Address & "</title></head><body>" &
                "<p>ADC: <span id=""AN0res"">" & ADC & "</span></p>" &
                "<p>Buttons: <span id=""ButtonRes"">" & Buttons & "</span></p>" &
                "<p>LEDs: <span id=""LEDsRes"">" & LEDs & "</span></p>" &
                "<p>Requests: <span id=""HTTPres"">" & Requests & "</span></p></body></html>"
            Console.WriteLine(context.Request.HttpMethod & " " & path & " -> request " & Requests)
        End SyncLock
        Dim body() As Byte = Text.Encoding.ASCII.GetBytes(page)
        context.Response.ContentType = "text/html"
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub
End Class

Module Program
    Sub Main(ByVal args() As String)
        Dim board As New Board(Integer.Parse(args(0)), If(args.Length > 1, args(1), "192.168.0.5"))
        board.Start()
        Console.WriteLine("EthClick board stand-in on http://127.0.0.1:" & args(0) & "/")
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            If Not board.Command(line) Then Console.WriteLine("Type ""adc N"" (0 to 1023) or ""buttons N"" (0 to 255).")
            line = Console.ReadLine()
        Loop
        ' Without input (started in the background), it serves on until it is stopped.
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
