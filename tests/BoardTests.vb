Imports System.Net
Imports EthClickBoard

''' <summary>The board jobs, against the board stand-in on a free loopback port.</summary>
Public Class BoardTests
    Inherits Window

    ''' <summary>
    ''' The port is picked once per test class instance and reused by every StartBoard call, so the
    ''' address that Connect types still reaches a restarted board.
    ''' </summary>
    Private ReadOnly Port As Integer
    Private Board As Board

    Public Sub New()
        ' Binding to port 0 lets the system choose a free loopback port; the probe is stopped at
        ' once so the board's HttpListener can take that port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        StartBoard("192.168.0.5")
    End Sub

    Private Sub StartBoard(ByVal address As String)
        ' On the first call, from the constructor, Board is Nothing and ?. skips the call; later
        ' calls close the old listener first, which frees the shared port for the new board.
        Board?.Stop()
        Board = New Board(Port, address)
        Board.Start()
    End Sub

    Private Function Connect() As Boolean
        ' The address box takes host:port here, so the form talks to the loopback board.
        Form.TxtBxIPAddress.Text = "127.0.0.1:" & Port
        Form.BtnConnect.PerformClick()
        ' WaitFor pumps messages, so the page load can complete on this thread; False means the
        ' label never showed the connected text within 5 seconds.
        Return WaitFor(Function() Form.LblConnectionStatus.Text = "(Connected To Board)", 5)
    End Function

    ''' <summary>Waits for the page that the last click asked for.</summary>
    Private Function Served(ByVal requests As Integer) As Boolean
        ' The board adds one per request, the connect included, so the first click after
        ' connecting waits for "Requests: 2" and the next for 3.
        Return WaitFor(Function() Form.LblStatusInfo.Text = "Requests: " & requests, 5)
    End Function

    <Fact>
    Public Sub ConnectShowsTheBoard()
        ' Set before connecting so the first page carries them; 5 is binary 00000101, bits 0 and
        ' 2, matching ON at positions 0 and 2 of the expected list.
        Board.Command("adc 512")
        Board.Command("buttons 5")
        Assert.True(Connect())
        Assert.False(Form.BtnConnect.Enabled)
        Assert.Equal("Connected To PIC", Form.BtnConnect.Text)
        Assert.Equal("Disconnect", Form.BtnExit.Text)
        Assert.Equal("512", Form.LblADCResult.Text)
        Assert.Equal(512, Form.ProgressBarADCres.Value)
        Dim expected = {"ON", "OFF", "ON", "OFF", "OFF", "OFF", "OFF", "OFF"}
        Dim shown = {Form.LblPBIORx0, Form.LblPBIORx1, Form.LblPBIORx2, Form.LblPBIORx3,
                     Form.LblPBIORx4, Form.LblPBIORx5, Form.LblPBIORx6, Form.LblPBIORx7}.Select(Function(label) label.Text)
        Assert.Equal(expected, shown)
        Assert.Equal("Requests: 1", Form.LblStatusInfo.Text)
    End Sub

    <Fact>
    Public Sub OtherTitleOrNoAddressDoesNotConnect()
        ' The board puts its address in the page title, so this board is reached (one request) but
        ' its page is refused.
        StartBoard("10.0.0.9")
        Assert.False(Connect())
        Assert.Equal(1, Board.Requests)
        Assert.True(WaitFor(Function() Boxes.Count = 1, 8))
        Assert.Equal("Failure To Connect To EthClick PIC WebPage.", Boxes(0))
        ' After the failure the form puts the default address back into the text box.
        Assert.True(WaitFor(Function() Form.TxtBxIPAddress.Text = "192.168.0.5", 2))
        Assert.Equal("(Not Connected To Board)", Form.LblConnectionStatus.Text)

        ' With an empty address the error box appears and no request is made, so the count stays
        ' at 1.
        Form.TxtBxIPAddress.Text = ""
        Form.BtnConnect.PerformClick()
        Assert.Equal("IP Address Error", Boxes(1))
        Assert.Equal(1, Board.Requests)
    End Sub

    <Fact>
    Public Sub ToggleLightsAndUnlightsAnLed()
        Assert.True(Connect())
        ' The click sends GET /t3, which XORs bit 3, so only Rx3 lights; the second click clears
        ' the same bit.
        Form.BtnRx3Toggle.PerformClick()
        Assert.True(Served(2))
        Assert.True(Lit(Form.PictureBoxRx3))
        Assert.False(Lit(Form.PictureBoxRx2))
        Form.BtnRx3Toggle.PerformClick()
        Assert.True(Served(3))
        Assert.False(Lit(Form.PictureBoxRx3))
    End Sub

    <Fact>
    Public Sub RefreshShowsTheNewReading()
        Assert.True(Connect())
        ' Set after connecting, so only a refreshed page can show them; 128 is bit 7 alone, hence
        ' Rx7 ON and Rx0 OFF.
        Board.Command("adc 1023")
        Board.Command("buttons 128")
        Form.BtnRefresh.PerformClick()
        Assert.True(Served(2))
        Assert.Equal("1023", Form.LblADCResult.Text)
        Assert.Equal("ON", Form.LblPBIORx7.Text)
        Assert.Equal("OFF", Form.LblPBIORx0.Text)
    End Sub

    <Fact>
    Public Sub AutoRefreshPicksUpChanges()
        Assert.True(Connect())
        ' While auto refresh is on, the Refresh button is disabled; the ADC change then shows up
        ' with no click.
        Choose(Form.CbRefreshIntervals, 1)
        Assert.False(Form.BtnRefresh.Enabled)
        Assert.Equal("Refresh Set", Form.BtnRefresh.Text)
        Assert.Equal("3 Second", Form.LblRefeshIntSetting.Text)
        Board.Command("adc 300")
        Assert.True(WaitFor(Function() Form.LblADCResult.Text = "300", 5))

        ' A board lost under a 7 s refresh ends auto refresh; after reconnecting, Refresh works.
        Choose(Form.CbRefreshIntervals, 3)
        ' Closing the listener makes the next timed request fail; 16 seconds covers more than two
        ' 7-second intervals.
        Board.Stop()
        Assert.True(WaitFor(Function() Boxes.Contains("Failure To Connect To EthClick PIC WebPage."), 16))
        Assert.Equal("(OFF)", Form.LblRefeshIntSetting.Text)
        Assert.Equal(0, Form.CbRefreshIntervals.SelectedIndex)
        StartBoard("192.168.0.5")
        Assert.True(Connect())
        Form.BtnRefresh.PerformClick()
        Assert.True(Served(2))
    End Sub

    <Fact>
    Public Sub DisconnectKeepsTheWindowOpen()
        Board.Command("adc 700")
        Assert.True(Connect())
        Form.BtnRx1Toggle.PerformClick()
        Assert.True(Served(2))
        Assert.True(Lit(Form.PictureBoxRx1))
        ' Unlike Exit with no connection, this click clears the readings and the LEDs, and it
        ' starts no exit timer.
        Form.BtnExit.PerformClick()
        Assert.Equal("(Not Connected To Board)", Form.LblConnectionStatus.Text)
        Assert.Equal("", Form.TxtBxIPAddress.Text)
        Assert.False(Lit(Form.PictureBoxRx1))
        Assert.Equal("0", Form.LblADCResult.Text)
        Assert.Equal("Exit", Form.BtnExit.Text)
        Assert.False(Form.TimerExit.Enabled)
        Assert.True(Form.Visible)
    End Sub

    ''' <summary>
    ''' xUnit builds and disposes one instance per test, so each test stops its own board before the
    ''' form goes.
    ''' </summary>
    Public Overrides Sub Dispose()
        Board.Stop()
        MyBase.Dispose()
    End Sub
End Class
