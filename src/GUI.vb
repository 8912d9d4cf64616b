''' <summary>
''' Main window. It drives the board by navigating a hidden WebBrowser to its pages and reading
''' state back from element ids on each loaded page. All state changes happen on the UI thread
''' through control and timer events.
''' </summary>
Public Class GUI

    'Private Variables
    Private ConnectedOK As Boolean    'Create a connection variable to manage connected state
    ''' <summary>
    ''' Set true only by DocumentCompleted on a matching title. TimerTest_Tick reads it to decide
    ''' whether the last navigation succeeded.
    ''' </summary>
    Private isLoaded As Boolean = False
    Private ADCresultString As String = ""
    Private PushButtonString As String = ""
    Private LEDStateString As String = ""
    ''' <summary>
    ''' Index i holds Rx i, taken from bit i of the byte read from the page, with bit 0 the least
    ''' significant. Only SortData and DefVals write these arrays.
    ''' </summary>
    Private LEDStateArray As New System.Collections.BitArray(8, False)   'Create a bit array to house the LED bit states.
    Private PBStateArray As New System.Collections.BitArray(8, False)
    ''' <summary>
    ''' Cycles from 1 to 9 in TimerConnection_Tick, and every interval change resets it to 1.
    ''' </summary>
    Private RefreshCount As Integer = 1
    ''' <summary>
    ''' Counts TimerTest ticks from 0 to 5. Each navigation resets it to 0, so the initial 5 matters
    ''' only before the first one.
    ''' </summary>
    Private TestTimeInt As Integer = 5 'how long to test for URL load.
    ''' <summary>
    ''' Seconds shown in the shutdown countdown. TimerExit decrements it once per tick and closes
    ''' the form when it reaches 0.
    ''' </summary>
    Private ExitNum As Integer = 5 'Disconnect/Shutdown Timer

    'Loading function Start
    Private Sub GUI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs once at startup, so the window opens disconnected with the default address filled
        ' in.
        LoadDefault() 'Turn off all buttons and toggles until connection made.
    End Sub

    Private Sub LoadDefault()
        ConnectedOK = False      ' Switch off automatic refresh from timers unless Connection button is activated.  As default.
        DefVals()        'Set default values
        UpdateAll()      ' Update LED output to show LEDS and Pushbuttons are All low.
        DisableButtonsNoConnection() ' Signify that NO toggle control is enabled because there is no connection to the PIC.
        BtnExit.Text = "Exit"
        BtnConnect.Enabled = True
        BtnConnect.Text = "Connect"
        TxtBxIPAddress.Enabled = True
        TxtBxIPAddress.Text = "192.168.0.5"
        LblStatusInfo.Text = "Requests:"
        ' Setting these may fire the check-box handlers, or may not if the states already match.
        ' The explicit PushbuttonDisplay(False) below makes the hidden Rx0 layout certain either
        ' way.
        CheckBoxShowRx0.Checked = False
        CheckBoxHideRx0.Checked = True
        PushbuttonDisplay(False)
    End Sub
    'Loading function End

    'Connect Button Function
    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click
        ' Connecting never sets ConnectedOK itself. It only starts a navigation, and the flag
        ' turns true only when DocumentCompleted sees the expected title.
        If ConnectedOK = False Then  'If the connection flag has been switched to true then don't try to connect again.
            If TxtBxIPAddress.Text <> "" Then   'If the IPAddress text box is not blank then go and try to connect to the URL entered.
                TimerExit.Stop()    'If Exit button was pushed before reconnected then stop the Shutdown Countdown Timer before it reaches an exit.
                BtnExit.Enabled = True     'Enable Exit button again if it was disabled by getting a connection and connecting.
                ' The text box holds the host only; the scheme is added here and surrounding
                ' spaces are trimmed. DocumentCompleted checks the title of whatever page this
                ' loads.
                WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim) 'Go to the IP Address entered into the text box.
                TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
                TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
                isLoaded = False     ' set that we have NOT loaded the page yet.
                TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
            ElseIf TxtBxIPAddress.Text = "" Then  'If no URL has been entered then warn the user with messagebox to enter an IP or domain address.
                MessageBox.Show("Enter A Valid IP Address Without http://", "IP Address Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf ConnectedOK = True Then   'If the successful connection flag has been set then connection not needed.
            MessageBox.Show("Already Connected To PIC", "Connection Button", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    'Connect Button End

    'Refresh Interval Combo Box Start
    Private Sub CbRefreshIntervals_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbRefreshIntervals.SelectionChangeCommitted
        ' The index follows the item list "0", "3", "5", "7", "10", "15", "20", "30", and the
        ' timer runs at that many seconds times 1000 ms; index 3 gives 7000 ms. Auto refresh
        ' starts only while ConnectedOK is true. Otherwise the choice is forced back to index 0,
        ' which is manual refresh.
        Select Case CbRefreshIntervals.SelectedIndex
            ' Index 0 means manual refresh whether or not a board is connected. The Refresh button
            ' stays enabled and the timer is stopped.
            Case 0
                BtnRefresh.Enabled = True
                BtnRefresh.Text = "Refresh"
                TimerConnection.Stop()
                TimerConnection.Interval = 1000
                RefreshCount = 1
                LblRefeshIntSetting.Text = "(OFF)"
            Case 1
                If ConnectedOK = True Then
                    BtnRefresh.Enabled = False
                    BtnRefresh.Text = "Refresh Set"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 3000
                    RefreshCount = 1
                    TimerConnection.Start()
                    LblRefeshIntSetting.Text = "3 Second"
                ElseIf ConnectedOK = False Then
                    BtnRefresh.Enabled = True
                    BtnRefresh.Text = "Refresh"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 1000
                    RefreshCount = 1
                    LblRefeshIntSetting.Text = "(OFF)"
                    ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so
                    ' this reset does not re-enter the handler. That is why the timer state is set
                    ' by hand just above.
                    CbRefreshIntervals.SelectedIndex = 0
                End If
            Case 2
                If ConnectedOK = True Then
                    BtnRefresh.Enabled = False
                    BtnRefresh.Text = "Refresh Set"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 5000
                    RefreshCount = 1
                    TimerConnection.Start()
                    LblRefeshIntSetting.Text = "5 Seconds"
                ElseIf ConnectedOK = False Then
                    BtnRefresh.Enabled = True
                    BtnRefresh.Text = "Refresh"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 1000
                    RefreshCount = 1
                    LblRefeshIntSetting.Text = "(OFF)"
                    CbRefreshIntervals.SelectedIndex = 0
                End If
            Case 3
                If ConnectedOK = True Then
                    BtnRefresh.Text = "Refresh Set"
                    BtnRefresh.Enabled = False
                    TimerConnection.Stop()
                    TimerConnection.Interval = 7000
                    RefreshCount = 1
                    TimerConnection.Start()
                    LblRefeshIntSetting.Text = "7 Seconds"
                ElseIf ConnectedOK = False Then
                    BtnRefresh.Enabled = True
                    BtnRefresh.Text = "Refresh"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 1000
                    RefreshCount = 1
                    LblRefeshIntSetting.Text = "(OFF)"
                    CbRefreshIntervals.SelectedIndex = 0
                End If
            Case 4
                If ConnectedOK = True Then
                    BtnRefresh.Enabled = False
                    BtnRefresh.Text = "Refresh Set"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 10000
                    RefreshCount = 1
                    TimerConnection.Start()
                    LblRefeshIntSetting.Text = "10 Seconds"
                ElseIf ConnectedOK = False Then
                    BtnRefresh.Enabled = True
                    BtnRefresh.Text = "Refresh"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 1000
                    RefreshCount = 1
                    LblRefeshIntSetting.Text = "(OFF)"
                    CbRefreshIntervals.SelectedIndex = 0
                End If
            Case 5
                If ConnectedOK = True Then
                    BtnRefresh.Enabled = False
                    BtnRefresh.Text = "Refresh Set"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 15000
                    RefreshCount = 1
                    TimerConnection.Start()
                    LblRefeshIntSetting.Text = "15 Seconds"
                ElseIf ConnectedOK = False Then
                    BtnRefresh.Enabled = True
                    BtnRefresh.Text = "Refresh"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 1000
                    RefreshCount = 1
                    LblRefeshIntSetting.Text = "(OFF)"
                    CbRefreshIntervals.SelectedIndex = 0
                End If
            Case 6
                If ConnectedOK = True Then
                    BtnRefresh.Enabled = False
                    BtnRefresh.Text = "Refresh Set"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 20000
                    RefreshCount = 1
                    TimerConnection.Start()
                    LblRefeshIntSetting.Text = "20 Seconds"
                ElseIf ConnectedOK = False Then
                    BtnRefresh.Enabled = True
                    BtnRefresh.Text = "Refresh"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 1000
                    RefreshCount = 1
                    LblRefeshIntSetting.Text = "(OFF)"
                    CbRefreshIntervals.SelectedIndex = 0
                End If
            Case 7
                If ConnectedOK = True Then
                    BtnRefresh.Enabled = False
                    BtnRefresh.Text = "Refresh Set"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 30000
                    RefreshCount = 1
                    TimerConnection.Start()
                    LblRefeshIntSetting.Text = "30 Seconds"
                ElseIf ConnectedOK = False Then
                    BtnRefresh.Enabled = True
                    BtnRefresh.Text = "Refresh"
                    TimerConnection.Stop()
                    TimerConnection.Interval = 1000
                    RefreshCount = 1
                    LblRefeshIntSetting.Text = "(OFF)"
                    CbRefreshIntervals.SelectedIndex = 0
                End If
        End Select
    End Sub
    'Refresh Interval Combo Box End

    'Refresh Button Start
    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        If ConnectedOK = True Then
            ' The /s path is used for plain refreshes, both here and in TimerConnection_Tick.
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/s") 'Go to the page to get the state of the data.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    'Refresh Button End

    'Disconnect and Exit button Function
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' The button has two roles. While connected, it only disconnects and leaves the window
        ' open. While not connected, it locks every input and starts the shutdown countdown.
        If ConnectedOK = True Then
            'Clear any auto refresh function
            LblRefeshIntSetting.Text = "(OFF)"
            ' This assignment does not raise SelectionChangeCommitted, so the refresh timer is
            ' stopped explicitly below instead of through the combo box handler.
            CbRefreshIntervals.SelectedIndex = 0
            BtnRefresh.Enabled = True
            BtnRefresh.Text = "Refresh"
            TimerConnection.Stop()
            TimerConnection.Interval = 1000

            'Disconnect From the Board
            TimerTest.Stop()     'As we have clicked exit stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            BtnExit.Text = "Exit"
            TxtBxIPAddress.Enabled = True
            BtnConnect.Enabled = True
            BtnConnect.Text = "Connect"
            ' With the address cleared, Connect must be given an address again; an empty box gets
            ' the warning instead of a navigation.
            TxtBxIPAddress.Text = ""

            'Set defaults
            DefVals()      'Clear all variables
            ' UpdateAll relies on DefVals just above having cleared ConnectedOK and both bit
            ' arrays. It therefore draws everything off and disables the groups.
            UpdateAll()   'Reset all LEDs and outputs meaning OFF.
            DisableButtonsNoConnection()
            LblStatusInfo.Text = "Requests:"
        ElseIf ConnectedOK = False Then
            ' With Exit disabled, a second click cannot restart TimerExit during the countdown.
            BtnExit.Enabled = False
            BtnConnect.Enabled = False
            TxtBxIPAddress.Enabled = False
            TxtBxIPAddress.Text = ""
            BtnRefresh.Enabled = False
            CbRefreshIntervals.Enabled = False
            LblURLAddress.Enabled = False
            LblRefeshIntSetting.Enabled = False
            LblRefreshInterval.Enabled = False
            BtnRefresh.Enabled = False
            BtnRefresh.Text = "Refresh"
            TimerConnection.Stop()
            TimerConnection.Interval = 1000
            LblRefeshIntSetting.Text = "(OFF)"

            'Set defaults
            DefVals()      'Clear all variables
            UpdateAll()   'Reset all LEDs and outputs meaning OFF.
            DisableButtonsNoConnection()
            LblStatusInfo.Text = "Requests:"
            LblStatusInfo.Enabled = False
            LblConnectionStatus.ForeColor = Color.OrangeRed
            LblConnectionStatus.Text = "(Disconnection/Shutdown '" & ExitNum & "')"
            ' TimerExit ticks every 1000 ms and ExitNum starts at 5. The label counts 4, 3, 2, 1,
            ' 0, and the form closes on the sixth tick, about six seconds after the click.
            TimerExit.Start()
        End If
        ' Both branches end disconnected. In the connected branch DefVals has already cleared this
        ' flag, so here it only guarantees the final state.
        ConnectedOK = False  'Make sure that the board status is not connected now.

    End Sub
    'Disconnect and Exit button End

    'LED Toggle Buttons Start
    'Pushbutton functions
    Private Sub BtnRx0Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRx0Toggle.Click
        'LED Toggle Function
        If ConnectedOK = True Then
            ' The path suffix /t0 to /t7 matches the button's Rx number. Nothing on screen changes
            ' from the click itself; the LED image changes only after the returned page is parsed
            ' in SortData.
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/t0") 'If we have made a connection we can now control the LEDs by adding the appropriate command.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BtnRx1Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRx1Toggle.Click
        'LED Toggle Function
        If ConnectedOK = True Then
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/t1") 'If we have made a connection we can now control the LEDs by adding the appropriate command.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BtnRx2Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRx2Toggle.Click
        'LED Toggle Function
        If ConnectedOK = True Then
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/t2") 'If we have made a connection we can now control the LEDs by adding the appropriate command.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BtnRx3Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRx3Toggle.Click
        'LED Toggle Function
        If ConnectedOK = True Then
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/t3") 'If we have made a connection we can now control the LEDs by adding the appropriate command.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BtnRx4Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRx4Toggle.Click
        'LED Toggle Function
        If ConnectedOK = True Then
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/t4") 'If we have made a connection we can now control the LEDs by adding the appropriate command.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BtnRx5Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRx5Toggle.Click
        'LED Toggle Function
        If ConnectedOK = True Then
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/t5") 'If we have made a connection we can now control the LEDs by adding the appropriate command.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BtnRx6Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRx6Toggle.Click
        'LED Toggle Function
        If ConnectedOK = True Then
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/t6") 'If we have made a connection we can now control the LEDs by adding the appropriate command.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BtnRx7Toggle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRx7Toggle.Click
        'LED Toggle Function
        If ConnectedOK = True Then
            WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/t7") 'If we have made a connection we can now control the LEDs by adding the appropriate command.
            TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
            TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
            isLoaded = False     ' set that we have NOT loaded the page yet.
            TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
        ElseIf ConnectedOK = False Then
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    'LED Toggle Buttons End

    'Buttons to Disable if no connection has been made.
    Private Sub DisableButtonsNoConnection()
        ' This sets the same off state that DefVals followed by UpdateAll produces, and it
        ' disables the three group boxes whatever ConnectedOK holds.
        LblConnectionStatus.ForeColor = Color.Red
        LblConnectionStatus.Text = "(Not Connected To Board)"
        'Update the LEDs to all be off.
        PictureBoxRx0.Image = My.Resources.LED_Red_UnLit
        PictureBoxRx1.Image = My.Resources.LED_Red_UnLit
        PictureBoxRx2.Image = My.Resources.LED_Red_UnLit
        PictureBoxRx3.Image = My.Resources.LED_Red_UnLit
        PictureBoxRx4.Image = My.Resources.LED_Red_UnLit
        PictureBoxRx5.Image = My.Resources.LED_Red_UnLit
        PictureBoxRx6.Image = My.Resources.LED_Red_UnLit
        PictureBoxRx7.Image = My.Resources.LED_Red_UnLit
        'Update the Pushbuttons to be off.
        LblPBIORx0.ForeColor = Color.Red
        LblPBIORx0.Text = "OFF"
        LblPBIORx1.ForeColor = Color.Red
        LblPBIORx1.Text = "OFF"
        LblPBIORx2.ForeColor = Color.Red
        LblPBIORx2.Text = "OFF"
        LblPBIORx3.ForeColor = Color.Red
        LblPBIORx3.Text = "OFF"
        LblPBIORx4.ForeColor = Color.Red
        LblPBIORx4.Text = "OFF"
        LblPBIORx5.ForeColor = Color.Red
        LblPBIORx5.Text = "OFF"
        LblPBIORx6.ForeColor = Color.Red
        LblPBIORx6.Text = "OFF"
        LblPBIORx7.ForeColor = Color.Red
        LblPBIORx7.Text = "OFF"
        'Update the ADC result and progress bar to zero.
        LblADCResult.ForeColor = Color.Blue
        LblADCResult.Text = "0"
        ProgressBarADCres.Value = 0
        'Disable the LED Buttons and Pushbuttons
        GroupBoxLEDs.Enabled = False
        GroupBoxButtonState.Enabled = False
        GroupBoxADCRES.Enabled = False

    End Sub
    'UpdateEverything
    Private Sub UpdateAll()
        ' UpdateAll only redraws from LEDStateArray, PBStateArray and ConnectedOK. It does not
        ' touch the ADC label or bar, which SortData and DefVals set directly.
        LEDRx0Change()              'Update all the LEDs ready for the next ADC result to be loaded from the board.
        LEDRx1Change()
        LEDRx2Change()
        LEDRx3Change()
        LEDRx4Change()
        LEDRx5Change()
        LEDRx6Change()
        LEDRx7Change()
        PBRx0Change()              'Update all the Pushbuttons ready for the next ADC result to be loaded from the board.
        PBRx1Change()
        PBRx2Change()
        PBRx3Change()
        PBRx4Change()
        PBRx5Change()
        PBRx6Change()
        PBRx7Change()
        If ConnectedOK = True Then
            LblConnectionStatus.ForeColor = Color.Green
            LblConnectionStatus.Text = "(Connected To Board)"
            GroupBoxLEDs.Enabled = True
            GroupBoxButtonState.Enabled = True
            GroupBoxADCRES.Enabled = True
        ElseIf ConnectedOK = False Then
            LblConnectionStatus.ForeColor = Color.Red
            LblConnectionStatus.Text = "(Not Connected To Board)"
            GroupBoxLEDs.Enabled = False
            GroupBoxButtonState.Enabled = False
            GroupBoxADCRES.Enabled = False
        End If

    End Sub
    'LED Update
    'These update the LEDs on the GUI based on what the board has in its States String array, LEDStateArray.
    'These status are updated once the web page has been refreshed and checked for its contents.
    'Status is then updated again by the timers based on the time threshold set and the button connected flag having been set.
    'The LEDStateString is enumerated and attributed to the LEDStateArray and the status of the LEDs are compared one by one against the 
    'LEDStateArray - This array is not updated by the GUI only by the webpage sent through from the PIC.
    'This is so the PIC's LED state is retained in case of the GUI software crashing for whatever reason.
    Private Sub LEDRx0Change()  'RX0 Change of STATE
        If LEDStateArray.Item(0) = False Then   ' If the LED status of Rx0 is clear (low)
            PictureBoxRx0.Image = My.Resources.LED_Red_UnLit 'Set the LED to be declared on screen as off.
        ElseIf LEDStateArray.Item(0) = True Then       'Else if the LED status fo Rx0 is set (high)
            PictureBoxRx0.Image = My.Resources.LED_Red_Lit   'Set the LED to be declared on screen as turned on.
        End If
    End Sub
    Private Sub LEDRx1Change()  'RX1 Change of STATE
        If LEDStateArray.Item(1) = False Then   ' If the LED status of Rx1 is clear (low)
            PictureBoxRx1.Image = My.Resources.LED_Red_UnLit 'Set the LED to be declared on screen as off.
        ElseIf LEDStateArray.Item(1) = True Then       'Else if the LED status fo Rx1 is set (high)
            PictureBoxRx1.Image = My.Resources.LED_Red_Lit   'Set the LED to be declared on screen as turned on.
        End If
    End Sub
    Private Sub LEDRx2Change()  'RX2 Change of STATE
        If LEDStateArray.Item(2) = False Then   ' If the LED status of Rx2 is clear (low)
            PictureBoxRx2.Image = My.Resources.LED_Red_UnLit 'Set the LED to be declared on screen as off.
        ElseIf LEDStateArray.Item(2) = True Then       'Else if the LED status fo Rx2 is set (high)
            PictureBoxRx2.Image = My.Resources.LED_Red_Lit   'Set the LED to be declared on screen as turned on.
        End If
    End Sub
    Private Sub LEDRx3Change()  'RX3 Change of STATE
        If LEDStateArray.Item(3) = False Then   ' If the LED status of Rx3 is clear (low)
            PictureBoxRx3.Image = My.Resources.LED_Red_UnLit 'Set the LED to be declared on screen as off.
        ElseIf LEDStateArray.Item(3) = True Then       'Else if the LED status fo Rx3 is set (high)
            PictureBoxRx3.Image = My.Resources.LED_Red_Lit   'Set the LED to be declared on screen as turned on.
        End If
    End Sub
    Private Sub LEDRx4Change()  'RX4 Change of STATE
        If LEDStateArray.Item(4) = False Then   ' If the LED status of Rx4 is clear (low)
            PictureBoxRx4.Image = My.Resources.LED_Red_UnLit 'Set the LED to be declared on screen as off.
        ElseIf LEDStateArray.Item(4) = True Then       'Else if the LED status fo Rx4 is set (high)
            PictureBoxRx4.Image = My.Resources.LED_Red_Lit   'Set the LED to be declared on screen as turned on.
        End If
    End Sub
    Private Sub LEDRx5Change()  'RX5 Change of STATE
        If LEDStateArray.Item(5) = False Then   ' If the LED status of Rx5 is clear (low)
            PictureBoxRx5.Image = My.Resources.LED_Red_UnLit 'Set the LED to be declared on screen as off.
        ElseIf LEDStateArray.Item(5) = True Then       'Else if the LED status fo Rx5 is set (high)
            PictureBoxRx5.Image = My.Resources.LED_Red_Lit   'Set the LED to be declared on screen as turned on.
        End If
    End Sub
    Private Sub LEDRx6Change()  'RX6 Change of STATE
        If LEDStateArray.Item(6) = False Then   ' If the LED status of Rx6 is clear (low)
            PictureBoxRx6.Image = My.Resources.LED_Red_UnLit 'Set the LED to be declared on screen as off.
        ElseIf LEDStateArray.Item(6) = True Then       'Else if the LED status fo Rx6 is set (high)
            PictureBoxRx6.Image = My.Resources.LED_Red_Lit   'Set the LED to be declared on screen as turned on.
        End If
    End Sub
    Private Sub LEDRx7Change()  'RX7 Change of STATE
        If LEDStateArray.Item(7) = False Then   ' If the LED status of Rx7 is clear (low)
            PictureBoxRx7.Image = My.Resources.LED_Red_UnLit 'Set the LED to be declared on screen as off.
        ElseIf LEDStateArray.Item(7) = True Then       'Else if the LED status fo Rx7 is set (high)
            PictureBoxRx7.Image = My.Resources.LED_Red_Lit   'Set the LED to be declared on screen as turned on.
        End If
    End Sub
    'LED Update End

    'Pushbutton Status Update
    'The SortData Sub will enumerate the Pushbuttonstring and set the PBStateArray as high or low for each pushbutton
    'Meaning if the string from the webpages shows A value of 255 then it will enumerate the byte and for each bit set the corresponding
    'PBStateArray to be high.  If it is 128 then PBStateArray 7 will be high and the rest will be low as DEFVALS sets them all to be clear.
    Private Sub PBRx0Change()  'PB Change of STATE
        If PBStateArray.Item(0) = False Then   ' If the PB status of Rx0 is clear (low)
            LblPBIORx0.ForeColor = Color.Red  'Set the Pushbutton back to its default off value.
            LblPBIORx0.Text = "OFF"
        ElseIf PBStateArray.Item(0) = True Then       'Else if the PB status of Rx0 is set (high)
            LblPBIORx0.ForeColor = Color.Green    'Then set the pushbutton value to be printed on the GUI correctly.
            LblPBIORx0.Text = "ON"
        End If
    End Sub
    Private Sub PBRx1Change()  'PB Change of STATE
        If PBStateArray.Item(1) = False Then   ' If the PB status of Rx1 is clear (low)
            LblPBIORx1.ForeColor = Color.Red  'Set the Pushbutton back to its default off value.
            LblPBIORx1.Text = "OFF"
        ElseIf PBStateArray.Item(1) = True Then       'Else if the PB status of Rx1 is set (high)
            LblPBIORx1.ForeColor = Color.Green    'Then set the pushbutton value to be printed on the GUI correctly.
            LblPBIORx1.Text = "ON"
        End If
    End Sub
    Private Sub PBRx2Change()  'PB Change of STATE
        If PBStateArray.Item(2) = False Then   ' If the PB status of Rx2 is clear (low)
            LblPBIORx2.ForeColor = Color.Red  'Set the Pushbutton back to its default off value.
            LblPBIORx2.Text = "OFF"
        ElseIf PBStateArray.Item(2) = True Then       'Else if the PB status of Rx2 is set (high)
            LblPBIORx2.ForeColor = Color.Green    'Then set the pushbutton value to be printed on the GUI correctly.
            LblPBIORx2.Text = "ON"
        End If
    End Sub
    Private Sub PBRx3Change()  'PB Change of STATE
        If PBStateArray.Item(3) = False Then   ' If the PB status of Rx3 is clear (low)
            LblPBIORx3.ForeColor = Color.Red  'Set the Pushbutton back to its default off value.
            LblPBIORx3.Text = "OFF"
        ElseIf PBStateArray.Item(3) = True Then       'Else if the PB status of Rx3 is set (high)
            LblPBIORx3.ForeColor = Color.Green    'Then set the pushbutton value to be printed on the GUI correctly.
            LblPBIORx3.Text = "ON"
        End If
    End Sub
    Private Sub PBRx4Change()  'PB Change of STATE
        If PBStateArray.Item(4) = False Then   ' If the PB status of Rx4 is clear (low)
            LblPBIORx4.ForeColor = Color.Red  'Set the Pushbutton back to its default off value.
            LblPBIORx4.Text = "OFF"
        ElseIf PBStateArray.Item(4) = True Then       'Else if the PB status of Rx4 is set (high)
            LblPBIORx4.ForeColor = Color.Green    'Then set the pushbutton value to be printed on the GUI correctly.
            LblPBIORx4.Text = "ON"
        End If
    End Sub
    Private Sub PBRx5Change()  'PB Change of STATE
        If PBStateArray.Item(5) = False Then   ' If the PB status of Rx5 is clear (low)
            LblPBIORx5.ForeColor = Color.Red  'Set the Pushbutton back to its default off value.
            LblPBIORx5.Text = "OFF"
        ElseIf PBStateArray.Item(5) = True Then       'Else if the PB status of Rx5 is set (high)
            LblPBIORx5.ForeColor = Color.Green    'Then set the pushbutton value to be printed on the GUI correctly.
            LblPBIORx5.Text = "ON"
        End If
    End Sub
    Private Sub PBRx6Change()  'PB Change of STATE
        If PBStateArray.Item(6) = False Then   ' If the PB status of Rx6 is clear (low)
            LblPBIORx6.ForeColor = Color.Red  'Set the Pushbutton back to its default off value.
            LblPBIORx6.Text = "OFF"
        ElseIf PBStateArray.Item(6) = True Then       'Else if the PB status of Rx6 is set (high)
            LblPBIORx6.ForeColor = Color.Green    'Then set the pushbutton value to be printed on the GUI correctly.
            LblPBIORx6.Text = "ON"
        End If
    End Sub
    Private Sub PBRx7Change()  'PB Change of STATE
        If PBStateArray.Item(7) = False Then   ' If the PB status of Rx7 is clear (low)
            LblPBIORx7.ForeColor = Color.Red  'Set the Pushbutton back to its default off value.
            LblPBIORx7.Text = "OFF"
        ElseIf PBStateArray.Item(7) = True Then       'Else if the PB status of Rx7 is set (high)
            LblPBIORx7.ForeColor = Color.Green    'Then set the pushbutton value to be printed on the GUI correctly.
            LblPBIORx7.Text = "ON"
        End If
    End Sub
    'Pushbutton Status Update End

    'Set Default Values Start
    Private Sub DefVals()      'Set all refreshable states to be low because there are none.  Not connected and nothing can be read yet.
        ' Callers rely on this flag being cleared here, so the UpdateAll that follows DefVals
        ' shows the not-connected state.
        ConnectedOK = False
        LEDStateArray.Item(0) = False   'Set all defaults to low.
        LEDStateArray.Item(1) = False   'Set all defaults to low.
        LEDStateArray.Item(2) = False   'Set all defaults to low.
        LEDStateArray.Item(3) = False   'Set all defaults to low.
        LEDStateArray.Item(4) = False   'Set all defaults to low.
        LEDStateArray.Item(5) = False   'Set all defaults to low.
        LEDStateArray.Item(6) = False   'Set all defaults to low.
        LEDStateArray.Item(7) = False   'Set all defaults to low.

        PBStateArray.Item(0) = False   'Set all defaults to low.
        PBStateArray.Item(1) = False   'Set all defaults to low.
        PBStateArray.Item(2) = False   'Set all defaults to low.
        PBStateArray.Item(3) = False   'Set all defaults to low.
        PBStateArray.Item(4) = False   'Set all defaults to low.
        PBStateArray.Item(5) = False   'Set all defaults to low.
        PBStateArray.Item(6) = False   'Set all defaults to low.
        PBStateArray.Item(7) = False   'Set all defaults to low.

        LblADCResult.ForeColor = Color.Blue
        LblADCResult.Text = "0"      'Set the ADC result to zero.
        ProgressBarADCres.Value = 0  'set the progressbar to zero.
    End Sub
    'Set Default Values End

    'Shutdown/Exit Timer Loop Start
    Private Sub TimerExit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerExit.Tick
        If ExitNum = 0 Then
            Close()
        ElseIf ExitNum <> 0 Then
            ExitNum = ExitNum - 1
            LblConnectionStatus.ForeColor = Color.OrangeRed
            LblConnectionStatus.Text = "(Disconnection/Shutdown '" & ExitNum & "')"
        End If
    End Sub
    'Shutdown/Exit Timer Loop End

    'Refresh Timer Loop Start
    Private Sub TimerConnection_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerConnection.Tick
        If ConnectedOK = True Then
            ' RefreshCount is reset to 1 on reaching 10, so it stays within 1 to 9 and this test
            ' always passes. Every tick therefore sends a status request; for example, 9 becomes
            ' 10 and is set straight back to 1.
            If RefreshCount < 10 Then
                WebBrowser1.Navigate("http://" & TxtBxIPAddress.Text.Trim & "/s") 'Go to the page to get the state of the data.
                TimerTest.Stop()     'As we have navigated to the page stop the timertest timer.  This fires off every second to test load.
                TestTimeInt = 0      ' reset the timertest counter back to 0 before starting the timer running.
                isLoaded = False     ' set that we have NOT loaded the page yet.
                TimerTest.Start()    'Restart the timertest timer ticking every second to test if the URL has loaded.
                RefreshCount = RefreshCount + 1
                If RefreshCount = 10 Then
                    RefreshCount = 1
                End If
            End If
        ElseIf ConnectedOK = False Then
            ' The exit and failed-connection paths stop this timer, so this box does not repeat on
            ' every tick after a disconnect.
            MessageBox.Show("You must connect to the PIC first!", "Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    'Refresh Timer Loop End

    'Checks the loaded page and reads its values
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Dim oElementCollection As HtmlElementCollection = Nothing
        Dim oElement As HtmlElement = Nothing
        oElementCollection = WebBrowser1.Document.GetElementsByTagName("TITLE")
        ' Only a title equal to this exact text counts as the board's page. Any other title clears
        ' isLoaded and ConnectedOK and leaves before any value is read. TimerTest then reports a
        ' failed connection once its count runs out.
        For Each oElement In oElementCollection
            'check whether your page reach a certain url
            If oElement.InnerText = "EthClick at 192.168.0.5" Then
                isLoaded = True
                ' This is the only place ConnectedOK becomes true, which unlocks the toggle,
                ' refresh and disconnect paths.
                ConnectedOK = True
                BtnConnect.Text = "Connected To PIC"
                BtnConnect.Enabled = False
                TxtBxIPAddress.Enabled = False
                BtnExit.Text = "Disconnect"
                BtnExit.Enabled = True
            Else
                isLoaded = False
                ConnectedOK = False
                Exit Sub
            End If
        Next
        ' The page must provide elements with the ids AN0res, ButtonRes, LEDsRes and HTTPres.
        ' Their inner text is the only data this program reads from the board.
        oElement = WebBrowser1.Document.GetElementById("AN0res")
        ADCresultString = oElement.InnerText               'Load the contents of AN0res into the ADCresultString.
        oElement = WebBrowser1.Document.GetElementById("ButtonRes")
        PushButtonString = oElement.InnerText              'Load the contents of ButtonRes into the PushButtonString.
        oElement = WebBrowser1.Document.GetElementById("LEDsRes")
        LEDStateString = oElement.InnerText                'Load the contents of LEDsRes into the LEDStateString.
        oElement = WebBrowser1.Document.GetElementById("HTTPres")
        ' The HTTPres text is shown as it is, without any parsing.
        LblStatusInfo.Text = "Requests: " & oElement.InnerText
        ' SortData ends in UpdateAll, which enables the group boxes because ConnectedOK is now
        ' true.
        SortData()
    End Sub
    'Page Check End

    'Sort Data Start
    'Takes the 3 inputs and sorts out to the LED values to be enumerated and placed on the LEDStateArray and PB Array
    Private Sub SortData()
        'First sort out the ADCresultString.
        LblADCResult.ForeColor = Color.Blue
        LblADCResult.Text = ADCresultString
        ' The bar's Maximum is 1024 in the designer, so the text must convert to an integer from 0
        ' to 1024 or setting Value throws. For example, "512" fills the bar halfway. By this point
        ' the label above already shows the raw text.
        ProgressBarADCres.Value = CInt(ADCresultString)
        'For the PushButtonString, translate into the byte variable PBState for enumeration of the PBStateArray, a bit array of booleans.
        Dim PBState As Byte = Byte.Parse(PushButtonString)
        For i As Integer = 0 To 7  'for each 8 bits of the byte (Byte = 8 bits)
            ' VB applies the shift before And, so this reads (PBState >> i) And 1, and bit i of
            ' the byte becomes button Rx i. A ButtonRes text of "5" (binary 0000 0101) shows Rx0
            ' and Rx2 as ON and the rest as OFF.
            PBStateArray(i) = CBool(PBState >> i And 1)   'Put its Boolean value on the Pushbutton array
        Next
        'for the LEDs String, translate into the byte LEDstate for enumeration of the LEDStateArray, a bit array of booleans.
        Dim LEDstate As Byte = Byte.Parse(LEDStateString)
        For i As Integer = 0 To 7  'for each 8 bits of the byte (Byte = 8 bits)
            LEDStateArray(i) = CBool(LEDstate >> i And 1)   'Put its Boolean value on the LED array.
        Next
        'Having loaded values to the arrays they are now ready for processing in the updateall sub
        'which will make any changes needed for the GUI LEDs and Pushbuttons.
        UpdateAll()

    End Sub
    'Sort Data End

    Private Sub CheckBoxHideRx0_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxHideRx0.CheckStateChanged
        ' The two boxes are kept opposite. Changing one sets the other, whose handler then sets
        ' this one to the value it already holds, so no further event fires and the chain stops
        ' after two handler calls. PushbuttonDisplay is called once by each handler with the same
        ' argument.
        If CheckBoxHideRx0.Checked = True Then
            CheckBoxShowRx0.Checked = False
            PushbuttonDisplay(False)
        ElseIf CheckBoxHideRx0.Checked = False Then
            CheckBoxShowRx0.Checked = True
            PushbuttonDisplay(True)
        End If
    End Sub
    Private Sub CheckBoxShowRx0_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxShowRx0.CheckStateChanged
        If CheckBoxShowRx0.Checked = True Then
            CheckBoxHideRx0.Checked = False
            PushbuttonDisplay(True)
        ElseIf CheckBoxShowRx0.Checked = False Then
            CheckBoxHideRx0.Checked = True
            PushbuttonDisplay(False)
        End If
    End Sub

    ''' <summary>
    ''' ShowRx0 True shows the Rx0 column and shifts Rx1 to Rx7 right by 27 px (for example 34 to
    ''' 61, 337 to 364). ShowRx0 False hides Rx0 and restores the designer positions. The name row
    ''' (y 16) and value row (y 31) must move together to stay aligned.
    ''' </summary>
    Private Sub PushbuttonDisplay(ByVal ShowRx0 As Boolean)
        If ShowRx0 = True Then          ' Expand the X position of the label text so they line up with the state value below

            LblPBRx0.Location = New System.Drawing.Point(10, 16)   'Push Button Rx0 Label
            LblPBIORx0.Location = New System.Drawing.Point(10, 31)   'Push Button Rx0 Value

            LblPBRx0.Enabled = True
            LblPBIORx0.Enabled = True
            LblPBRx0.Visible = True
            LblPBIORx0.Visible = True
            LblPBRx1.Location = New System.Drawing.Point(61, 16)   'Push Button Rx1 Label
            LblPBIORx1.Location = New System.Drawing.Point(61, 31)   'Push Button Rx1 Value
            LblPBRx2.Location = New System.Drawing.Point(112, 16)   'Push Button Rx2 Label
            LblPBIORx2.Location = New System.Drawing.Point(112, 31)   'Push Button Rx2 Value
            LblPBRx3.Location = New System.Drawing.Point(163, 16)   'Push Button Rx3 Label
            LblPBIORx3.Location = New System.Drawing.Point(163, 31)   'Push Button Rx3 Value
            LblPBRx4.Location = New System.Drawing.Point(214, 16)   'Push Button Rx4 Label
            LblPBIORx4.Location = New System.Drawing.Point(214, 31)   'Push Button Rx4 Value
            LblPBRx5.Location = New System.Drawing.Point(265, 16)   'Push Button Rx5 Label
            LblPBIORx5.Location = New System.Drawing.Point(265, 31)   'Push Button Rx5 Value
            LblPBRx6.Location = New System.Drawing.Point(313, 16)   'Push Button Rx6 Label
            LblPBIORx6.Location = New System.Drawing.Point(313, 31)   'Push Button Rx6 Value
            LblPBRx7.Location = New System.Drawing.Point(364, 16)   'Push Button Rx7 Label
            LblPBIORx7.Location = New System.Drawing.Point(364, 31)   'Push Button Rx7 Value

        ElseIf ShowRx0 = False Then
            LblPBRx0.Enabled = False
            LblPBIORx0.Enabled = False
            LblPBRx0.Visible = False
            LblPBIORx0.Visible = False

            LblPBRx0.Location = New System.Drawing.Point(0, 16)   'Push Button Rx0 Label
            LblPBIORx0.Location = New System.Drawing.Point(0, 31)   'Push Button Rx0 Value
            LblPBRx1.Location = New System.Drawing.Point(34, 16)    'Push Button Rx1 Label
            LblPBIORx1.Location = New System.Drawing.Point(34, 31)    'Push Button Rx1 Value
            LblPBRx2.Location = New System.Drawing.Point(85, 16)    'Push Button Rx2 Label
            LblPBIORx2.Location = New System.Drawing.Point(85, 31)    'Push Button Rx2 Value
            LblPBRx3.Location = New System.Drawing.Point(136, 16)   'Push Button Rx3 Label
            LblPBIORx3.Location = New System.Drawing.Point(136, 31)   'Push Button Rx3 Value
            LblPBRx4.Location = New System.Drawing.Point(187, 16)   'Push Button Rx4 Label
            LblPBIORx4.Location = New System.Drawing.Point(187, 31)   'Push Button Rx4 Value
            LblPBRx5.Location = New System.Drawing.Point(238, 16)   'Push Button Rx5 Label
            LblPBIORx5.Location = New System.Drawing.Point(238, 31)   'Push Button Rx5 Value
            LblPBRx6.Location = New System.Drawing.Point(286, 16)   'Push Button Rx6 Label
            LblPBIORx6.Location = New System.Drawing.Point(286, 31)   'Push Button Rx6 Value
            LblPBRx7.Location = New System.Drawing.Point(337, 16)   'Push Button Rx7 Label
            LblPBIORx7.Location = New System.Drawing.Point(337, 31)   'Push Button Rx7 Value
        End If
    End Sub
    ''' <summary>
    ''' Each navigation restarts this timer, so it judges only the most recent request.
    ''' </summary>
    Private Sub TimerTest_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTest.Tick      'This timer proc is needed to test if everything is set-up properly and the pages load properly or EthClick webUI page loads.
        ' With a 1000 ms interval, the count climbs from 0 to 5 on the first five ticks and is
        ' only judged on the sixth tick, about six seconds after the navigation. Every navigation
        ' resets the count to 0 and isLoaded to False, so a new request inside that window
        ' restarts it.
        If TestTimeInt = 5 Then                   'Checks to see if 5 seconds have passed and if not then try test again.
            If isLoaded = False Then                'Tests the isLoaded flag to see if the "EthClick at 192.168.0.5" page has loaded.
                TimerTest.Stop()
                TimerConnection.Stop()
                TimerConnection.Interval = 1000
                ' Auto refresh is off now, so the combo box, its label and Refresh say so too.
                CbRefreshIntervals.SelectedIndex = 0
                LblRefeshIntSetting.Text = "(OFF)"
                BtnRefresh.Enabled = True
                BtnRefresh.Text = "Refresh"
                ConnectedOK = False
                MessageBox.Show("Failed To Connect To PIC!" & Environment.NewLine & "-Is IP Address Correct?" & Environment.NewLine & "-Has The IP Address Been Entered With Numbers & Dots Only?" & Environment.NewLine & "-Does EthClick PIC Have Correct IP Settings Programmed Inside?" & Environment.NewLine & "-Are Network Settings Configured Correctly?" & Environment.NewLine & "-Is The Power Switched On? ;)", "Failure To Connect To EthClick PIC WebPage.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' LoadDefault clears the connection, disables the controls and puts the default
                ' address back into the text box. TimerConnection was already stopped above, so
                ' auto refresh does not keep firing after a failure.
                LoadDefault()
            ElseIf isLoaded = True Then             'If Website does load properly then as below.
                TestTimeInt = 0                       'Reset timer count to 0
                TimerTest.Stop()
            End If
        ElseIf TestTimeInt < 5 Then
            TestTimeInt = TestTimeInt + 1           'Add another second to the count. 
        End If
    End Sub
End Class
