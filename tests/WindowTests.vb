''' <summary>The window's own jobs, with no board.</summary>
Public Class WindowTests
    Inherits Window

    <Fact>
    Public Sub StartsDisconnected()
        ' A new form with no board keeps the default address, disables every group box, leaves
        ' every LED dark and hides the Rx0 labels.
        Assert.Equal("(Not Connected To Board)", Form.LblConnectionStatus.Text)
        Assert.Equal("192.168.0.5", Form.TxtBxIPAddress.Text)
        Assert.False(Form.GroupBoxLEDs.Enabled)
        Assert.False(Form.GroupBoxButtonState.Enabled)
        Assert.False(Form.GroupBoxADCRES.Enabled)
        For Each picture In {Form.PictureBoxRx0, Form.PictureBoxRx1, Form.PictureBoxRx2, Form.PictureBoxRx3,
                             Form.PictureBoxRx4, Form.PictureBoxRx5, Form.PictureBoxRx6, Form.PictureBoxRx7}
            Assert.False(Lit(picture))
        Next
        Assert.False(Form.LblPBRx0.Visible)
        Assert.False(Form.LblPBIORx0.Visible)
    End Sub

    <Fact>
    Public Sub ShowAndHideRx0()
        ' The two check boxes act as a pair: checking one clears the other, and the Rx1 labels
        ' move to the Left values checked here.
        Form.CheckBoxShowRx0.CheckState = CheckState.Checked
        Assert.True(Form.LblPBRx0.Visible)
        Assert.True(Form.LblPBIORx0.Visible)
        Assert.Equal(61, Form.LblPBRx1.Left)
        Assert.False(Form.CheckBoxHideRx0.Checked)

        Form.CheckBoxHideRx0.CheckState = CheckState.Checked
        Assert.False(Form.LblPBRx0.Visible)
        Assert.Equal(34, Form.LblPBRx1.Left)
        Assert.Equal(34, Form.LblPBIORx1.Left)
        Assert.False(Form.CheckBoxShowRx0.Checked)
    End Sub

    <Fact>
    Public Sub ExitCountsDownAndCloses()
        ' The stopwatch starts before the click, so the 5 to 8 second range covers the countdown
        ' from 5 to 0 and the disposal that follows.
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Form.BtnExit.PerformClick()
        Assert.False(Form.BtnExit.Enabled)
        Assert.False(Form.BtnConnect.Enabled)
        Assert.False(Form.TxtBxIPAddress.Enabled)
        Assert.False(Form.BtnRefresh.Enabled)
        Assert.False(Form.CbRefreshIntervals.Enabled)
        Assert.Equal("(Disconnection/Shutdown '5')", Form.LblConnectionStatus.Text)
        Assert.True(WaitFor(Function() Form.LblConnectionStatus.Text = "(Disconnection/Shutdown '0')", 7))
        Assert.True(WaitFor(Function() Form.IsDisposed, 3))
        Assert.InRange(clock.Elapsed.TotalSeconds, 5.0, 8.0)
    End Sub

    <Fact>
    Public Sub IntervalFallsBackToOffWhileNotConnected()
        ' Choosing an interval while not connected falls back to index 0 (OFF), leaves the
        ' connection timer stopped and keeps Refresh usable.
        Choose(Form.CbRefreshIntervals, 2)
        Assert.Equal(0, Form.CbRefreshIntervals.SelectedIndex)
        Assert.Equal("(OFF)", Form.LblRefeshIntSetting.Text)
        Assert.False(Form.TimerConnection.Enabled)
        Assert.True(Form.BtnRefresh.Enabled)
    End Sub
End Class
