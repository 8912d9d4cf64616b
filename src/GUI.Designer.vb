<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GUI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EthClickController01.GUI))
        Me.LblURLAddress = New System.Windows.Forms.Label
        Me.LblConnectionStatus = New System.Windows.Forms.Label
        Me.TxtBxIPAddress = New System.Windows.Forms.TextBox
        Me.BtnConnect = New System.Windows.Forms.Button
        Me.BtnExit = New System.Windows.Forms.Button
        Me.GroupBoxLEDs = New System.Windows.Forms.GroupBox
        Me.LabelLEDsInfo = New System.Windows.Forms.Label
        Me.BtnRx7Toggle = New System.Windows.Forms.Button
        Me.BtnRx6Toggle = New System.Windows.Forms.Button
        Me.BtnRx5Toggle = New System.Windows.Forms.Button
        Me.BtnRx4Toggle = New System.Windows.Forms.Button
        Me.BtnRx3Toggle = New System.Windows.Forms.Button
        Me.BtnRx2Toggle = New System.Windows.Forms.Button
        Me.BtnRx1Toggle = New System.Windows.Forms.Button
        Me.BtnRx0Toggle = New System.Windows.Forms.Button
        Me.PictureBoxRx7 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRx6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRx5 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRx4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRx3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRx2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRx1 = New System.Windows.Forms.PictureBox
        Me.PictureBoxRx0 = New System.Windows.Forms.PictureBox
        Me.GroupBoxButtonState = New System.Windows.Forms.GroupBox
        Me.CheckBoxShowRx0 = New System.Windows.Forms.CheckBox
        Me.CheckBoxHideRx0 = New System.Windows.Forms.CheckBox
        Me.GroupBoxADCRES = New System.Windows.Forms.GroupBox
        Me.LblADCResult = New System.Windows.Forms.Label
        Me.PictureBoxVarResistor = New System.Windows.Forms.PictureBox
        Me.PictureBoxPot = New System.Windows.Forms.PictureBox
        Me.LblADCres = New System.Windows.Forms.Label
        Me.ProgressBarADCres = New System.Windows.Forms.ProgressBar
        Me.LblPBIORx7 = New System.Windows.Forms.Label
        Me.LblPBIORx6 = New System.Windows.Forms.Label
        Me.LblPBIORx5 = New System.Windows.Forms.Label
        Me.LblPBIORx4 = New System.Windows.Forms.Label
        Me.LblPBIORx3 = New System.Windows.Forms.Label
        Me.LblPBIORx2 = New System.Windows.Forms.Label
        Me.LblPBIORx1 = New System.Windows.Forms.Label
        Me.LblPBIORx0 = New System.Windows.Forms.Label
        Me.LblPBRx7 = New System.Windows.Forms.Label
        Me.LblPBRx6 = New System.Windows.Forms.Label
        Me.LblPBRx5 = New System.Windows.Forms.Label
        Me.LblPBRx4 = New System.Windows.Forms.Label
        Me.LblPBRx3 = New System.Windows.Forms.Label
        Me.LblPBRx2 = New System.Windows.Forms.Label
        Me.LblPBRx1 = New System.Windows.Forms.Label
        Me.LblPBRx0 = New System.Windows.Forms.Label
        Me.PictureBoxPushButton = New System.Windows.Forms.PictureBox
        Me.LblRefreshInterval = New System.Windows.Forms.Label
        Me.LblStatusInfo = New System.Windows.Forms.Label
        Me.ToolTipTxtBoxes = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerTest = New System.Windows.Forms.Timer(Me.components)
        Me.TimerExit = New System.Windows.Forms.Timer(Me.components)
        Me.TimerConnection = New System.Windows.Forms.Timer(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.CbRefreshIntervals = New System.Windows.Forms.ComboBox
        Me.LblRefeshIntSetting = New System.Windows.Forms.Label
        Me.BtnRefresh = New System.Windows.Forms.Button
        Me.GroupBoxLEDs.SuspendLayout()
        CType(Me.PictureBoxRx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRx0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxButtonState.SuspendLayout()
        Me.GroupBoxADCRES.SuspendLayout()
        CType(Me.PictureBoxVarResistor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPushButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblURLAddress
        '
        Me.LblURLAddress.AutoSize = True
        Me.LblURLAddress.Location = New System.Drawing.Point(9, 9)
        Me.LblURLAddress.Name = "LblURLAddress"
        Me.LblURLAddress.Size = New System.Drawing.Size(61, 13)
        Me.LblURLAddress.TabIndex = 0
        Me.LblURLAddress.Text = "IP Address:"
        '
        'LblConnectionStatus
        '
        Me.LblConnectionStatus.AutoSize = True
        Me.LblConnectionStatus.ForeColor = System.Drawing.Color.Red
        Me.LblConnectionStatus.Location = New System.Drawing.Point(273, 28)
        Me.LblConnectionStatus.Name = "LblConnectionStatus"
        Me.LblConnectionStatus.Size = New System.Drawing.Size(132, 13)
        Me.LblConnectionStatus.TabIndex = 40
        Me.LblConnectionStatus.Text = "(Not Connected To Board)"
        '
        'TxtBxIPAddress
        '
        Me.TxtBxIPAddress.Location = New System.Drawing.Point(12, 25)
        Me.TxtBxIPAddress.Name = "TxtBxIPAddress"
        Me.TxtBxIPAddress.Size = New System.Drawing.Size(150, 20)
        Me.TxtBxIPAddress.TabIndex = 3
        Me.ToolTipTxtBoxes.SetToolTip(Me.TxtBxIPAddress, "IP Address:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter the number and dots only." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Not need for ""Http://etc""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e.g. http://192.168.0.5/ is entered as," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "192.168.0.5 only")
        '
        'BtnConnect
        '
        Me.BtnConnect.Location = New System.Drawing.Point(12, 51)
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(150, 23)
        Me.BtnConnect.TabIndex = 4
        Me.BtnConnect.Text = "Connect"
        Me.BtnConnect.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(270, 51)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(147, 23)
        Me.BtnExit.TabIndex = 7
        Me.BtnExit.Text = "Disconnect/Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'GroupBoxLEDs
        '
        Me.GroupBoxLEDs.Controls.Add(Me.LabelLEDsInfo)
        Me.GroupBoxLEDs.Controls.Add(Me.BtnRx7Toggle)
        Me.GroupBoxLEDs.Controls.Add(Me.BtnRx6Toggle)
        Me.GroupBoxLEDs.Controls.Add(Me.BtnRx5Toggle)
        Me.GroupBoxLEDs.Controls.Add(Me.BtnRx4Toggle)
        Me.GroupBoxLEDs.Controls.Add(Me.BtnRx3Toggle)
        Me.GroupBoxLEDs.Controls.Add(Me.BtnRx2Toggle)
        Me.GroupBoxLEDs.Controls.Add(Me.BtnRx1Toggle)
        Me.GroupBoxLEDs.Controls.Add(Me.BtnRx0Toggle)
        Me.GroupBoxLEDs.Controls.Add(Me.PictureBoxRx7)
        Me.GroupBoxLEDs.Controls.Add(Me.PictureBoxRx6)
        Me.GroupBoxLEDs.Controls.Add(Me.PictureBoxRx5)
        Me.GroupBoxLEDs.Controls.Add(Me.PictureBoxRx4)
        Me.GroupBoxLEDs.Controls.Add(Me.PictureBoxRx3)
        Me.GroupBoxLEDs.Controls.Add(Me.PictureBoxRx2)
        Me.GroupBoxLEDs.Controls.Add(Me.PictureBoxRx1)
        Me.GroupBoxLEDs.Controls.Add(Me.PictureBoxRx0)
        Me.GroupBoxLEDs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLEDs.Location = New System.Drawing.Point(12, 80)
        Me.GroupBoxLEDs.Name = "GroupBoxLEDs"
        Me.GroupBoxLEDs.Size = New System.Drawing.Size(405, 117)
        Me.GroupBoxLEDs.TabIndex = 9
        Me.GroupBoxLEDs.TabStop = False
        Me.GroupBoxLEDs.Text = "LED State"
        '
        'LabelLEDsInfo
        '
        Me.LabelLEDsInfo.AutoSize = True
        Me.LabelLEDsInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLEDsInfo.Location = New System.Drawing.Point(6, 99)
        Me.LabelLEDsInfo.Name = "LabelLEDsInfo"
        Me.LabelLEDsInfo.Size = New System.Drawing.Size(124, 13)
        Me.LabelLEDsInfo.TabIndex = 18
        Me.LabelLEDsInfo.Text = "Click to toggle LED state"
        '
        'BtnRx7Toggle
        '
        Me.BtnRx7Toggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRx7Toggle.Location = New System.Drawing.Point(357, 65)
        Me.BtnRx7Toggle.Name = "BtnRx7Toggle"
        Me.BtnRx7Toggle.Size = New System.Drawing.Size(45, 31)
        Me.BtnRx7Toggle.TabIndex = 17
        Me.BtnRx7Toggle.Text = "Rx7"
        Me.BtnRx7Toggle.UseVisualStyleBackColor = True
        '
        'BtnRx6Toggle
        '
        Me.BtnRx6Toggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRx6Toggle.Location = New System.Drawing.Point(306, 65)
        Me.BtnRx6Toggle.Name = "BtnRx6Toggle"
        Me.BtnRx6Toggle.Size = New System.Drawing.Size(45, 31)
        Me.BtnRx6Toggle.TabIndex = 16
        Me.BtnRx6Toggle.Text = "Rx6"
        Me.BtnRx6Toggle.UseVisualStyleBackColor = True
        '
        'BtnRx5Toggle
        '
        Me.BtnRx5Toggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRx5Toggle.Location = New System.Drawing.Point(258, 65)
        Me.BtnRx5Toggle.Name = "BtnRx5Toggle"
        Me.BtnRx5Toggle.Size = New System.Drawing.Size(45, 31)
        Me.BtnRx5Toggle.TabIndex = 15
        Me.BtnRx5Toggle.Text = "Rx5"
        Me.BtnRx5Toggle.UseVisualStyleBackColor = True
        '
        'BtnRx4Toggle
        '
        Me.BtnRx4Toggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRx4Toggle.Location = New System.Drawing.Point(207, 65)
        Me.BtnRx4Toggle.Name = "BtnRx4Toggle"
        Me.BtnRx4Toggle.Size = New System.Drawing.Size(45, 31)
        Me.BtnRx4Toggle.TabIndex = 14
        Me.BtnRx4Toggle.Text = "Rx4"
        Me.BtnRx4Toggle.UseVisualStyleBackColor = True
        '
        'BtnRx3Toggle
        '
        Me.BtnRx3Toggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRx3Toggle.Location = New System.Drawing.Point(156, 65)
        Me.BtnRx3Toggle.Name = "BtnRx3Toggle"
        Me.BtnRx3Toggle.Size = New System.Drawing.Size(45, 31)
        Me.BtnRx3Toggle.TabIndex = 13
        Me.BtnRx3Toggle.Text = "Rx3"
        Me.BtnRx3Toggle.UseVisualStyleBackColor = True
        '
        'BtnRx2Toggle
        '
        Me.BtnRx2Toggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRx2Toggle.Location = New System.Drawing.Point(105, 65)
        Me.BtnRx2Toggle.Name = "BtnRx2Toggle"
        Me.BtnRx2Toggle.Size = New System.Drawing.Size(45, 31)
        Me.BtnRx2Toggle.TabIndex = 12
        Me.BtnRx2Toggle.Text = "Rx2"
        Me.BtnRx2Toggle.UseVisualStyleBackColor = True
        '
        'BtnRx1Toggle
        '
        Me.BtnRx1Toggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRx1Toggle.Location = New System.Drawing.Point(54, 65)
        Me.BtnRx1Toggle.Name = "BtnRx1Toggle"
        Me.BtnRx1Toggle.Size = New System.Drawing.Size(45, 31)
        Me.BtnRx1Toggle.TabIndex = 11
        Me.BtnRx1Toggle.Text = "Rx1"
        Me.BtnRx1Toggle.UseVisualStyleBackColor = True
        '
        'BtnRx0Toggle
        '
        Me.BtnRx0Toggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRx0Toggle.Location = New System.Drawing.Point(3, 65)
        Me.BtnRx0Toggle.Name = "BtnRx0Toggle"
        Me.BtnRx0Toggle.Size = New System.Drawing.Size(45, 31)
        Me.BtnRx0Toggle.TabIndex = 10
        Me.BtnRx0Toggle.Text = "Rx0"
        Me.BtnRx0Toggle.UseVisualStyleBackColor = True
        '
        'PictureBoxRx7
        '
        Me.PictureBoxRx7.Image = Global.EthClickController01.My.Resources.Resources.LED_Red_UnLit
        Me.PictureBoxRx7.Location = New System.Drawing.Point(357, 16)
        Me.PictureBoxRx7.Name = "PictureBoxRx7"
        Me.PictureBoxRx7.Size = New System.Drawing.Size(45, 43)
        Me.PictureBoxRx7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRx7.TabIndex = 7
        Me.PictureBoxRx7.TabStop = False
        '
        'PictureBoxRx6
        '
        Me.PictureBoxRx6.Image = Global.EthClickController01.My.Resources.Resources.LED_Red_UnLit
        Me.PictureBoxRx6.Location = New System.Drawing.Point(306, 16)
        Me.PictureBoxRx6.Name = "PictureBoxRx6"
        Me.PictureBoxRx6.Size = New System.Drawing.Size(45, 43)
        Me.PictureBoxRx6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRx6.TabIndex = 6
        Me.PictureBoxRx6.TabStop = False
        '
        'PictureBoxRx5
        '
        Me.PictureBoxRx5.Image = Global.EthClickController01.My.Resources.Resources.LED_Red_UnLit
        Me.PictureBoxRx5.Location = New System.Drawing.Point(258, 16)
        Me.PictureBoxRx5.Name = "PictureBoxRx5"
        Me.PictureBoxRx5.Size = New System.Drawing.Size(45, 43)
        Me.PictureBoxRx5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRx5.TabIndex = 5
        Me.PictureBoxRx5.TabStop = False
        '
        'PictureBoxRx4
        '
        Me.PictureBoxRx4.Image = Global.EthClickController01.My.Resources.Resources.LED_Red_UnLit
        Me.PictureBoxRx4.Location = New System.Drawing.Point(207, 16)
        Me.PictureBoxRx4.Name = "PictureBoxRx4"
        Me.PictureBoxRx4.Size = New System.Drawing.Size(45, 43)
        Me.PictureBoxRx4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRx4.TabIndex = 4
        Me.PictureBoxRx4.TabStop = False
        '
        'PictureBoxRx3
        '
        Me.PictureBoxRx3.Image = Global.EthClickController01.My.Resources.Resources.LED_Red_UnLit
        Me.PictureBoxRx3.Location = New System.Drawing.Point(156, 16)
        Me.PictureBoxRx3.Name = "PictureBoxRx3"
        Me.PictureBoxRx3.Size = New System.Drawing.Size(45, 43)
        Me.PictureBoxRx3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRx3.TabIndex = 3
        Me.PictureBoxRx3.TabStop = False
        '
        'PictureBoxRx2
        '
        Me.PictureBoxRx2.Image = Global.EthClickController01.My.Resources.Resources.LED_Red_UnLit
        Me.PictureBoxRx2.Location = New System.Drawing.Point(105, 16)
        Me.PictureBoxRx2.Name = "PictureBoxRx2"
        Me.PictureBoxRx2.Size = New System.Drawing.Size(45, 43)
        Me.PictureBoxRx2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRx2.TabIndex = 2
        Me.PictureBoxRx2.TabStop = False
        '
        'PictureBoxRx1
        '
        Me.PictureBoxRx1.Image = Global.EthClickController01.My.Resources.Resources.LED_Red_UnLit
        Me.PictureBoxRx1.Location = New System.Drawing.Point(54, 16)
        Me.PictureBoxRx1.Name = "PictureBoxRx1"
        Me.PictureBoxRx1.Size = New System.Drawing.Size(45, 43)
        Me.PictureBoxRx1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRx1.TabIndex = 1
        Me.PictureBoxRx1.TabStop = False
        '
        'PictureBoxRx0
        '
        Me.PictureBoxRx0.Image = Global.EthClickController01.My.Resources.Resources.LED_Red_UnLit
        Me.PictureBoxRx0.Location = New System.Drawing.Point(3, 16)
        Me.PictureBoxRx0.Name = "PictureBoxRx0"
        Me.PictureBoxRx0.Size = New System.Drawing.Size(45, 43)
        Me.PictureBoxRx0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRx0.TabIndex = 0
        Me.PictureBoxRx0.TabStop = False
        '
        'GroupBoxButtonState
        '
        Me.GroupBoxButtonState.Controls.Add(Me.CheckBoxShowRx0)
        Me.GroupBoxButtonState.Controls.Add(Me.CheckBoxHideRx0)
        Me.GroupBoxButtonState.Controls.Add(Me.GroupBoxADCRES)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBIORx7)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBIORx6)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBIORx5)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBIORx4)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBIORx3)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBIORx2)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBIORx1)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBIORx0)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBRx7)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBRx6)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBRx5)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBRx4)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBRx3)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBRx2)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBRx1)
        Me.GroupBoxButtonState.Controls.Add(Me.LblPBRx0)
        Me.GroupBoxButtonState.Controls.Add(Me.PictureBoxPushButton)
        Me.GroupBoxButtonState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxButtonState.Location = New System.Drawing.Point(12, 203)
        Me.GroupBoxButtonState.Name = "GroupBoxButtonState"
        Me.GroupBoxButtonState.Size = New System.Drawing.Size(405, 178)
        Me.GroupBoxButtonState.TabIndex = 19
        Me.GroupBoxButtonState.TabStop = False
        Me.GroupBoxButtonState.Text = "Button State"
        '
        'CheckBoxShowRx0
        '
        Me.CheckBoxShowRx0.AutoSize = True
        Me.CheckBoxShowRx0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxShowRx0.Location = New System.Drawing.Point(11, 48)
        Me.CheckBoxShowRx0.Name = "CheckBoxShowRx0"
        Me.CheckBoxShowRx0.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxShowRx0.TabIndex = 38
        Me.CheckBoxShowRx0.Text = "Show Rx0"
        Me.CheckBoxShowRx0.UseVisualStyleBackColor = True
        '
        'CheckBoxHideRx0
        '
        Me.CheckBoxHideRx0.AutoSize = True
        Me.CheckBoxHideRx0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxHideRx0.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxHideRx0.Name = "CheckBoxHideRx0"
        Me.CheckBoxHideRx0.Size = New System.Drawing.Size(70, 17)
        Me.CheckBoxHideRx0.TabIndex = 37
        Me.CheckBoxHideRx0.Text = "Hide Rx0"
        Me.CheckBoxHideRx0.UseVisualStyleBackColor = True
        '
        'GroupBoxADCRES
        '
        Me.GroupBoxADCRES.Controls.Add(Me.LblADCResult)
        Me.GroupBoxADCRES.Controls.Add(Me.PictureBoxVarResistor)
        Me.GroupBoxADCRES.Controls.Add(Me.PictureBoxPot)
        Me.GroupBoxADCRES.Controls.Add(Me.LblADCres)
        Me.GroupBoxADCRES.Controls.Add(Me.ProgressBarADCres)
        Me.GroupBoxADCRES.Location = New System.Drawing.Point(105, 56)
        Me.GroupBoxADCRES.Name = "GroupBoxADCRES"
        Me.GroupBoxADCRES.Size = New System.Drawing.Size(294, 117)
        Me.GroupBoxADCRES.TabIndex = 36
        Me.GroupBoxADCRES.TabStop = False
        Me.GroupBoxADCRES.Text = "ADC Result"
        '
        'LblADCResult
        '
        Me.LblADCResult.AutoSize = True
        Me.LblADCResult.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblADCResult.ForeColor = System.Drawing.Color.Blue
        Me.LblADCResult.Location = New System.Drawing.Point(81, 43)
        Me.LblADCResult.Name = "LblADCResult"
        Me.LblADCResult.Size = New System.Drawing.Size(32, 33)
        Me.LblADCResult.TabIndex = 38
        Me.LblADCResult.Text = "0"
        '
        'PictureBoxVarResistor
        '
        Me.PictureBoxVarResistor.Image = Global.EthClickController01.My.Resources.Resources.VariableResistor
        Me.PictureBoxVarResistor.Location = New System.Drawing.Point(188, 19)
        Me.PictureBoxVarResistor.Name = "PictureBoxVarResistor"
        Me.PictureBoxVarResistor.Size = New System.Drawing.Size(100, 50)
        Me.PictureBoxVarResistor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxVarResistor.TabIndex = 11
        Me.PictureBoxVarResistor.TabStop = False
        '
        'PictureBoxPot
        '
        Me.PictureBoxPot.Image = Global.EthClickController01.My.Resources.Resources.Potentiometer
        Me.PictureBoxPot.Location = New System.Drawing.Point(6, 19)
        Me.PictureBoxPot.Name = "PictureBoxPot"
        Me.PictureBoxPot.Size = New System.Drawing.Size(69, 62)
        Me.PictureBoxPot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxPot.TabIndex = 10
        Me.PictureBoxPot.TabStop = False
        '
        'LblADCres
        '
        Me.LblADCres.AutoSize = True
        Me.LblADCres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblADCres.Location = New System.Drawing.Point(81, 19)
        Me.LblADCres.Name = "LblADCres"
        Me.LblADCres.Size = New System.Drawing.Size(65, 13)
        Me.LblADCres.TabIndex = 37
        Me.LblADCres.Text = "ADC Result:"
        '
        'ProgressBarADCres
        '
        Me.ProgressBarADCres.Location = New System.Drawing.Point(6, 87)
        Me.ProgressBarADCres.MarqueeAnimationSpeed = 50
        Me.ProgressBarADCres.Maximum = 1024
        Me.ProgressBarADCres.Name = "ProgressBarADCres"
        Me.ProgressBarADCres.Size = New System.Drawing.Size(282, 23)
        Me.ProgressBarADCres.TabIndex = 39
        '
        'LblPBIORx7
        '
        Me.LblPBIORx7.AutoSize = True
        Me.LblPBIORx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBIORx7.ForeColor = System.Drawing.Color.Red
        Me.LblPBIORx7.Location = New System.Drawing.Point(337, 31)
        Me.LblPBIORx7.Name = "LblPBIORx7"
        Me.LblPBIORx7.Size = New System.Drawing.Size(30, 13)
        Me.LblPBIORx7.TabIndex = 35
        Me.LblPBIORx7.Text = "OFF"
        '
        'LblPBIORx6
        '
        Me.LblPBIORx6.AutoSize = True
        Me.LblPBIORx6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBIORx6.ForeColor = System.Drawing.Color.Red
        Me.LblPBIORx6.Location = New System.Drawing.Point(286, 31)
        Me.LblPBIORx6.Name = "LblPBIORx6"
        Me.LblPBIORx6.Size = New System.Drawing.Size(30, 13)
        Me.LblPBIORx6.TabIndex = 34
        Me.LblPBIORx6.Text = "OFF"
        '
        'LblPBIORx5
        '
        Me.LblPBIORx5.AutoSize = True
        Me.LblPBIORx5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBIORx5.ForeColor = System.Drawing.Color.Red
        Me.LblPBIORx5.Location = New System.Drawing.Point(238, 31)
        Me.LblPBIORx5.Name = "LblPBIORx5"
        Me.LblPBIORx5.Size = New System.Drawing.Size(30, 13)
        Me.LblPBIORx5.TabIndex = 33
        Me.LblPBIORx5.Text = "OFF"
        '
        'LblPBIORx4
        '
        Me.LblPBIORx4.AutoSize = True
        Me.LblPBIORx4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBIORx4.ForeColor = System.Drawing.Color.Red
        Me.LblPBIORx4.Location = New System.Drawing.Point(187, 31)
        Me.LblPBIORx4.Name = "LblPBIORx4"
        Me.LblPBIORx4.Size = New System.Drawing.Size(30, 13)
        Me.LblPBIORx4.TabIndex = 32
        Me.LblPBIORx4.Text = "OFF"
        '
        'LblPBIORx3
        '
        Me.LblPBIORx3.AutoSize = True
        Me.LblPBIORx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBIORx3.ForeColor = System.Drawing.Color.Red
        Me.LblPBIORx3.Location = New System.Drawing.Point(136, 31)
        Me.LblPBIORx3.Name = "LblPBIORx3"
        Me.LblPBIORx3.Size = New System.Drawing.Size(30, 13)
        Me.LblPBIORx3.TabIndex = 31
        Me.LblPBIORx3.Text = "OFF"
        '
        'LblPBIORx2
        '
        Me.LblPBIORx2.AutoSize = True
        Me.LblPBIORx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBIORx2.ForeColor = System.Drawing.Color.Red
        Me.LblPBIORx2.Location = New System.Drawing.Point(85, 31)
        Me.LblPBIORx2.Name = "LblPBIORx2"
        Me.LblPBIORx2.Size = New System.Drawing.Size(30, 13)
        Me.LblPBIORx2.TabIndex = 30
        Me.LblPBIORx2.Text = "OFF"
        '
        'LblPBIORx1
        '
        Me.LblPBIORx1.AutoSize = True
        Me.LblPBIORx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBIORx1.ForeColor = System.Drawing.Color.Red
        Me.LblPBIORx1.Location = New System.Drawing.Point(34, 31)
        Me.LblPBIORx1.Name = "LblPBIORx1"
        Me.LblPBIORx1.Size = New System.Drawing.Size(30, 13)
        Me.LblPBIORx1.TabIndex = 29
        Me.LblPBIORx1.Text = "OFF"
        '
        'LblPBIORx0
        '
        Me.LblPBIORx0.AutoSize = True
        Me.LblPBIORx0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBIORx0.ForeColor = System.Drawing.Color.Red
        Me.LblPBIORx0.Location = New System.Drawing.Point(0, 31)
        Me.LblPBIORx0.Name = "LblPBIORx0"
        Me.LblPBIORx0.Size = New System.Drawing.Size(30, 13)
        Me.LblPBIORx0.TabIndex = 28
        Me.LblPBIORx0.Text = "OFF"
        '
        'LblPBRx7
        '
        Me.LblPBRx7.AutoSize = True
        Me.LblPBRx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBRx7.Location = New System.Drawing.Point(337, 16)
        Me.LblPBRx7.Name = "LblPBRx7"
        Me.LblPBRx7.Size = New System.Drawing.Size(26, 13)
        Me.LblPBRx7.TabIndex = 27
        Me.LblPBRx7.Text = "Rx7"
        '
        'LblPBRx6
        '
        Me.LblPBRx6.AutoSize = True
        Me.LblPBRx6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBRx6.Location = New System.Drawing.Point(286, 16)
        Me.LblPBRx6.Name = "LblPBRx6"
        Me.LblPBRx6.Size = New System.Drawing.Size(26, 13)
        Me.LblPBRx6.TabIndex = 26
        Me.LblPBRx6.Text = "Rx6"
        '
        'LblPBRx5
        '
        Me.LblPBRx5.AutoSize = True
        Me.LblPBRx5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBRx5.Location = New System.Drawing.Point(238, 16)
        Me.LblPBRx5.Name = "LblPBRx5"
        Me.LblPBRx5.Size = New System.Drawing.Size(26, 13)
        Me.LblPBRx5.TabIndex = 25
        Me.LblPBRx5.Text = "Rx5"
        '
        'LblPBRx4
        '
        Me.LblPBRx4.AutoSize = True
        Me.LblPBRx4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBRx4.Location = New System.Drawing.Point(187, 16)
        Me.LblPBRx4.Name = "LblPBRx4"
        Me.LblPBRx4.Size = New System.Drawing.Size(26, 13)
        Me.LblPBRx4.TabIndex = 24
        Me.LblPBRx4.Text = "Rx4"
        '
        'LblPBRx3
        '
        Me.LblPBRx3.AutoSize = True
        Me.LblPBRx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBRx3.Location = New System.Drawing.Point(136, 16)
        Me.LblPBRx3.Name = "LblPBRx3"
        Me.LblPBRx3.Size = New System.Drawing.Size(26, 13)
        Me.LblPBRx3.TabIndex = 23
        Me.LblPBRx3.Text = "Rx3"
        '
        'LblPBRx2
        '
        Me.LblPBRx2.AutoSize = True
        Me.LblPBRx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBRx2.Location = New System.Drawing.Point(85, 16)
        Me.LblPBRx2.Name = "LblPBRx2"
        Me.LblPBRx2.Size = New System.Drawing.Size(26, 13)
        Me.LblPBRx2.TabIndex = 22
        Me.LblPBRx2.Text = "Rx2"
        '
        'LblPBRx1
        '
        Me.LblPBRx1.AutoSize = True
        Me.LblPBRx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBRx1.Location = New System.Drawing.Point(34, 16)
        Me.LblPBRx1.Name = "LblPBRx1"
        Me.LblPBRx1.Size = New System.Drawing.Size(26, 13)
        Me.LblPBRx1.TabIndex = 21
        Me.LblPBRx1.Text = "Rx1"
        '
        'LblPBRx0
        '
        Me.LblPBRx0.AutoSize = True
        Me.LblPBRx0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPBRx0.Location = New System.Drawing.Point(0, 16)
        Me.LblPBRx0.Name = "LblPBRx0"
        Me.LblPBRx0.Size = New System.Drawing.Size(26, 13)
        Me.LblPBRx0.TabIndex = 20
        Me.LblPBRx0.Text = "Rx0"
        '
        'PictureBoxPushButton
        '
        Me.PictureBoxPushButton.Image = Global.EthClickController01.My.Resources.Resources.PushButton
        Me.PictureBoxPushButton.Location = New System.Drawing.Point(3, 82)
        Me.PictureBoxPushButton.Name = "PictureBoxPushButton"
        Me.PictureBoxPushButton.Size = New System.Drawing.Size(96, 91)
        Me.PictureBoxPushButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxPushButton.TabIndex = 0
        Me.PictureBoxPushButton.TabStop = False
        '
        'LblRefreshInterval
        '
        Me.LblRefreshInterval.AutoSize = True
        Me.LblRefreshInterval.Location = New System.Drawing.Point(165, 9)
        Me.LblRefreshInterval.Name = "LblRefreshInterval"
        Me.LblRefreshInterval.Size = New System.Drawing.Size(85, 13)
        Me.LblRefreshInterval.TabIndex = 1
        Me.LblRefreshInterval.Text = "Refresh Interval:"
        '
        'LblStatusInfo
        '
        Me.LblStatusInfo.AutoSize = True
        Me.LblStatusInfo.Location = New System.Drawing.Point(273, 9)
        Me.LblStatusInfo.Name = "LblStatusInfo"
        Me.LblStatusInfo.Size = New System.Drawing.Size(58, 13)
        Me.LblStatusInfo.TabIndex = 2
        Me.LblStatusInfo.Text = "Requests: "
        '
        'ToolTipTxtBoxes
        '
        Me.ToolTipTxtBoxes.AutoPopDelay = 10000
        Me.ToolTipTxtBoxes.InitialDelay = 100
        Me.ToolTipTxtBoxes.IsBalloon = True
        Me.ToolTipTxtBoxes.ReshowDelay = 100
        Me.ToolTipTxtBoxes.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipTxtBoxes.ToolTipTitle = "What To Type Into IP Address"
        '
        'TimerTest
        '
        Me.TimerTest.Interval = 1000
        '
        'TimerExit
        '
        Me.TimerExit.Interval = 1000
        '
        'TimerConnection
        '
        Me.TimerConnection.Interval = 1000
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(66, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(137, 32)
        Me.WebBrowser1.TabIndex = 41
        Me.WebBrowser1.Visible = False
        '
        'CbRefreshIntervals
        '
        Me.CbRefreshIntervals.FormattingEnabled = True
        Me.CbRefreshIntervals.Items.AddRange(New Object() {"0", "3", "5", "7", "10", "15", "20", "30"})
        Me.CbRefreshIntervals.Location = New System.Drawing.Point(168, 25)
        Me.CbRefreshIntervals.MaxDropDownItems = 9
        Me.CbRefreshIntervals.Name = "CbRefreshIntervals"
        Me.CbRefreshIntervals.Size = New System.Drawing.Size(42, 21)
        Me.CbRefreshIntervals.TabIndex = 5
        '
        'LblRefeshIntSetting
        '
        Me.LblRefeshIntSetting.AutoSize = True
        Me.LblRefeshIntSetting.Location = New System.Drawing.Point(212, 28)
        Me.LblRefeshIntSetting.Name = "LblRefeshIntSetting"
        Me.LblRefeshIntSetting.Size = New System.Drawing.Size(42, 13)
        Me.LblRefeshIntSetting.TabIndex = 8
        Me.LblRefeshIntSetting.Text = "Manual"
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Location = New System.Drawing.Point(168, 52)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(96, 23)
        Me.BtnRefresh.TabIndex = 6
        Me.BtnRefresh.Text = "Refresh"
        Me.BtnRefresh.UseVisualStyleBackColor = True
        '
        'GUI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 385)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.LblRefeshIntSetting)
        Me.Controls.Add(Me.CbRefreshIntervals)
        Me.Controls.Add(Me.LblStatusInfo)
        Me.Controls.Add(Me.LblRefreshInterval)
        Me.Controls.Add(Me.GroupBoxButtonState)
        Me.Controls.Add(Me.GroupBoxLEDs)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnConnect)
        Me.Controls.Add(Me.TxtBxIPAddress)
        Me.Controls.Add(Me.LblConnectionStatus)
        Me.Controls.Add(Me.LblURLAddress)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(441, 423)
        Me.MinimumSize = New System.Drawing.Size(441, 423)
        Me.Name = "GUI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EthClick Controller"
        Me.GroupBoxLEDs.ResumeLayout(False)
        Me.GroupBoxLEDs.PerformLayout()
        CType(Me.PictureBoxRx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRx0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxButtonState.ResumeLayout(False)
        Me.GroupBoxButtonState.PerformLayout()
        Me.GroupBoxADCRES.ResumeLayout(False)
        Me.GroupBoxADCRES.PerformLayout()
        CType(Me.PictureBoxVarResistor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPushButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblURLAddress As System.Windows.Forms.Label
    Friend WithEvents LblConnectionStatus As System.Windows.Forms.Label
    Friend WithEvents TxtBxIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents BtnConnect As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBoxLEDs As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxRx0 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLEDsInfo As System.Windows.Forms.Label
    Friend WithEvents BtnRx7Toggle As System.Windows.Forms.Button
    Friend WithEvents BtnRx6Toggle As System.Windows.Forms.Button
    Friend WithEvents BtnRx5Toggle As System.Windows.Forms.Button
    Friend WithEvents BtnRx4Toggle As System.Windows.Forms.Button
    Friend WithEvents BtnRx3Toggle As System.Windows.Forms.Button
    Friend WithEvents BtnRx2Toggle As System.Windows.Forms.Button
    Friend WithEvents BtnRx1Toggle As System.Windows.Forms.Button
    Friend WithEvents BtnRx0Toggle As System.Windows.Forms.Button
    Friend WithEvents PictureBoxRx7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRx6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRx5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRx4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRx3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRx2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRx1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxButtonState As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxADCRES As System.Windows.Forms.GroupBox
    Friend WithEvents LblADCres As System.Windows.Forms.Label
    Friend WithEvents ProgressBarADCres As System.Windows.Forms.ProgressBar
    Friend WithEvents LblPBIORx7 As System.Windows.Forms.Label
    Friend WithEvents LblPBIORx6 As System.Windows.Forms.Label
    Friend WithEvents LblPBIORx5 As System.Windows.Forms.Label
    Friend WithEvents LblPBIORx4 As System.Windows.Forms.Label
    Friend WithEvents LblPBIORx3 As System.Windows.Forms.Label
    Friend WithEvents LblPBIORx2 As System.Windows.Forms.Label
    Friend WithEvents LblPBIORx1 As System.Windows.Forms.Label
    Friend WithEvents LblPBIORx0 As System.Windows.Forms.Label
    Friend WithEvents LblPBRx7 As System.Windows.Forms.Label
    Friend WithEvents LblPBRx6 As System.Windows.Forms.Label
    Friend WithEvents LblPBRx5 As System.Windows.Forms.Label
    Friend WithEvents LblPBRx4 As System.Windows.Forms.Label
    Friend WithEvents LblPBRx3 As System.Windows.Forms.Label
    Friend WithEvents LblPBRx2 As System.Windows.Forms.Label
    Friend WithEvents LblPBRx1 As System.Windows.Forms.Label
    Friend WithEvents LblPBRx0 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxPushButton As System.Windows.Forms.PictureBox
    Friend WithEvents LblADCResult As System.Windows.Forms.Label
    Friend WithEvents PictureBoxVarResistor As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPot As System.Windows.Forms.PictureBox
    Friend WithEvents LblRefreshInterval As System.Windows.Forms.Label
    Friend WithEvents LblStatusInfo As System.Windows.Forms.Label
    Friend WithEvents ToolTipTxtBoxes As System.Windows.Forms.ToolTip
    Friend WithEvents TimerTest As System.Windows.Forms.Timer
    Friend WithEvents TimerExit As System.Windows.Forms.Timer
    Friend WithEvents TimerConnection As System.Windows.Forms.Timer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents CbRefreshIntervals As System.Windows.Forms.ComboBox
    Friend WithEvents LblRefeshIntSetting As System.Windows.Forms.Label
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents CheckBoxHideRx0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxShowRx0 As System.Windows.Forms.CheckBox

End Class
