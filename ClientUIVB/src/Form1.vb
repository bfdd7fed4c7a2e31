Imports System.Math
Imports System.Runtime.InteropServices
Imports System.Threading.Thread
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.UserName = New System.Windows.Forms.Label
        Me.PassWord = New System.Windows.Forms.Label
        Me.UserText = New System.Windows.Forms.TextBox
        Me.ComboCh = New System.Windows.Forms.ComboBox
        Me.PassText = New System.Windows.Forms.TextBox
        Me.IP = New System.Windows.Forms.Label
        Me.IPText = New System.Windows.Forms.TextBox
        Me.Port = New System.Windows.Forms.Label
        Me.PortText = New System.Windows.Forms.TextBox
        Me.SelectChannel = New System.Windows.Forms.Label
        Me.Connect = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GetPBTime = New System.Windows.Forms.Button
        Me.GetLog = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GetConfig = New System.Windows.Forms.Button
        Me.Audio = New System.Windows.Forms.Button
        Me.ComboPBT = New System.Windows.Forms.ComboBox
        Me.DisConnect = New System.Windows.Forms.Button
        Me.SelectIP = New System.Windows.Forms.Label
        Me.ComboIP = New System.Windows.Forms.ComboBox
        Me.PlayBack = New System.Windows.Forms.Button
        Me.PBStop = New System.Windows.Forms.Button
        Me.PBPause = New System.Windows.Forms.Button
        Me.PBFastForawrd = New System.Windows.Forms.Button
        Me.PBFastRewind = New System.Windows.Forms.Button
        Me.ComboBW = New System.Windows.Forms.ComboBox
        Me.BandWidth = New System.Windows.Forms.Label
        Me.PBStepForward = New System.Windows.Forms.Button
        Me.PBStepRewind = New System.Windows.Forms.Button
        Me.GoPreset = New System.Windows.Forms.Button
        Me.ComboGoPreset = New System.Windows.Forms.ComboBox
        Me.SetPreset = New System.Windows.Forms.Button
        Me.ComboSetpreset = New System.Windows.Forms.ComboBox
        Me.AutoFocus = New System.Windows.Forms.Button
        Me.FocusNear = New System.Windows.Forms.Button
        Me.FocusFar = New System.Windows.Forms.Button
        Me.IRISOpen = New System.Windows.Forms.Button
        Me.IRISClose = New System.Windows.Forms.Button
        Me.ZoomIn = New System.Windows.Forms.Button
        Me.ZoomOut = New System.Windows.Forms.Button
        Me.PTZUp = New System.Windows.Forms.Button
        Me.PTZDown = New System.Windows.Forms.Button
        Me.PTZLeft = New System.Windows.Forms.Button
        Me.PTZRight = New System.Windows.Forms.Button
        Me.FPBOpen = New System.Windows.Forms.Button
        Me.FPBStop = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Record = New System.Windows.Forms.Button
        Me.RecStop = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Reboot = New System.Windows.Forms.Button
        Me.SelectFPB = New System.Windows.Forms.Label
        Me.ComboFPB = New System.Windows.Forms.ComboBox
        Me.DLConfig = New System.Windows.Forms.Button
        Me.GetVStream = New System.Windows.Forms.Button
        Me.which_kind_of_stream = New System.Windows.Forms.Label
        Me.CombGStream = New System.Windows.Forms.ComboBox
        Me.StreamKPBS = New System.Windows.Forms.Label
        Me.ComboKPBS = New System.Windows.Forms.ComboBox
        Me.SetVS = New System.Windows.Forms.Button
        Me.UpFile = New System.Windows.Forms.Button
        Me.StartArchive = New System.Windows.Forms.Button
        Me.StopArc = New System.Windows.Forms.Button
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.frame1 = New System.Windows.Forms.Label
        Me.frame2 = New System.Windows.Forms.Label
        Me.FPBAudio = New System.Windows.Forms.Button
        Me.Snap = New System.Windows.Forms.Button
        Me.UPConfig = New System.Windows.Forms.Button
        Me.ConfirmUPCFG = New System.Windows.Forms.Button
        Me.SelPBTime = New System.Windows.Forms.Label
        Me.PBGB = New System.Windows.Forms.GroupBox
        Me.PTZGB = New System.Windows.Forms.GroupBox
        Me.SelGoPreset = New System.Windows.Forms.Label
        Me.SelSetPreset = New System.Windows.Forms.Label
        Me.GB = New System.Windows.Forms.GroupBox
        Me.GBNONSHOW = New System.Windows.Forms.GroupBox
        Me.GBVStream = New System.Windows.Forms.GroupBox
        Me.GBFileProcess = New System.Windows.Forms.GroupBox
        Me.GBRecord = New System.Windows.Forms.GroupBox
        Me.GBArchive = New System.Windows.Forms.GroupBox
        Me.GBLive = New System.Windows.Forms.GroupBox
        Me.ListMsg = New System.Windows.Forms.Button
        Me.FPBPause = New System.Windows.Forms.Button
        Me.FPBResume = New System.Windows.Forms.Button
        Me.FPBForward = New System.Windows.Forms.Button
        Me.FPBRewind = New System.Windows.Forms.Button
        Me.FPBForWAdv = New System.Windows.Forms.Button
        Me.FPBReWAdv = New System.Windows.Forms.Button
        Me.SelArcTime = New System.Windows.Forms.Label
        Me.ComboArc = New System.Windows.Forms.ComboBox
        Me.GetArcTime = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.DVRTime = New System.Windows.Forms.Label
        Me.TBVT = New System.Windows.Forms.TextBox
        Me.VideoTime = New System.Windows.Forms.Label
        Me.TBDT = New System.Windows.Forms.TextBox
        Me.ftime1 = New System.Windows.Forms.Label
        Me.ftime2 = New System.Windows.Forms.Label
        Me.SetConfig = New System.Windows.Forms.Button
        Me.SetNS = New System.Windows.Forms.Button
        Me.Draw = New System.Windows.Forms.Button
        Me.MState = New System.Windows.Forms.Button
        Me.AState = New System.Windows.Forms.Button
        Me.LState = New System.Windows.Forms.Button
        Me.FPBMState = New System.Windows.Forms.Button
        Me.FPBAState = New System.Windows.Forms.Button
        Me.FPBLState = New System.Windows.Forms.Button
        Me.health = New System.Windows.Forms.Button
        Me.GetMotion = New System.Windows.Forms.Button
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.FPBThread = New System.Windows.Forms.Button
        Me.FPBClose = New System.Windows.Forms.Button
        Me.SW_VERSION = New System.Windows.Forms.Label
        Me.HW_VERSION = New System.Windows.Forms.Label
        Me.SW_VERSION_TEXT = New System.Windows.Forms.TextBox
        Me.HW_VERSION_TEXT = New System.Windows.Forms.TextBox
        Me.Alive = New System.Windows.Forms.Label
        Me.ALIVE_TEXT = New System.Windows.Forms.TextBox
        Me.GBEvent = New System.Windows.Forms.GroupBox
        Me.EStartPage = New System.Windows.Forms.Button
        Me.EPrePage = New System.Windows.Forms.Button
        Me.ENextPage = New System.Windows.Forms.Button
        Me.EStart = New System.Windows.Forms.Button
        Me.EStop = New System.Windows.Forms.Button
        Me.LBEventTime = New System.Windows.Forms.Label
        Me.ComboEvent = New System.Windows.Forms.ComboBox
        Me.Talk = New System.Windows.Forms.Button
        Me.Percent = New System.Windows.Forms.Label
        Me.CBPercent = New System.Windows.Forms.ComboBox
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboRsn = New System.Windows.Forms.ComboBox
        Me.Resolution = New System.Windows.Forms.Label
        Me.Format = New System.Windows.Forms.Label
        Me.ComboFmt = New System.Windows.Forms.ComboBox
        Me.RecMode = New System.Windows.Forms.Button
        Me.GetMaxPPS = New System.Windows.Forms.Button
        Me.PBTest = New System.Windows.Forms.Button
        Me.PBTestStop = New System.Windows.Forms.Button
        Me.TBUT = New System.Windows.Forms.TextBox
        Me.UTCTime = New System.Windows.Forms.Label
        Me.GetPosStr = New System.Windows.Forms.Button
        Me.Full = New System.Windows.Forms.Button
        Me.LabDDNS = New System.Windows.Forms.Label
        Me.DDNS = New System.Windows.Forms.Button
        Me.TDDNS = New System.Windows.Forms.TextBox
        Me.EZRecord = New System.Windows.Forms.Button
        Me.SwhDec = New System.Windows.Forms.Button
        Me.FPBSnap = New System.Windows.Forms.Button
        Me.FPBVT = New System.Windows.Forms.TextBox
        Me.FPBVideoTime = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.PBStatus_Text = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.FileSize_Text = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'UserName
        '
        Me.UserName.Location = New System.Drawing.Point(12, 12)
        Me.UserName.Name = "UserName"
        Me.UserName.Size = New System.Drawing.Size(130, 23)
        Me.UserName.Text = "UserName"
        '
        'UserText
        '
        Me.UserText.Location = New System.Drawing.Point(148, 12)
        Me.UserText.Name = "UserText"
        Me.UserText.Size = New System.Drawing.Size(130, 23)
        Me.UserText.Text = "UserText"
        '
        'PassWord
        '
        Me.PassWord.Location = New System.Drawing.Point(284, 12)
        Me.PassWord.Name = "PassWord"
        Me.PassWord.Size = New System.Drawing.Size(130, 23)
        Me.PassWord.Text = "PassWord"
        '
        'PassText
        '
        Me.PassText.Location = New System.Drawing.Point(420, 12)
        Me.PassText.Name = "PassText"
        Me.PassText.Size = New System.Drawing.Size(130, 23)
        Me.PassText.Text = "PassText"
        '
        'IP
        '
        Me.IP.Location = New System.Drawing.Point(12, 41)
        Me.IP.Name = "IP"
        Me.IP.Size = New System.Drawing.Size(130, 23)
        Me.IP.Text = "IP"
        '
        'IPText
        '
        Me.IPText.Location = New System.Drawing.Point(148, 41)
        Me.IPText.Name = "IPText"
        Me.IPText.Size = New System.Drawing.Size(130, 23)
        Me.IPText.Text = "IPText"
        '
        'Port
        '
        Me.Port.Location = New System.Drawing.Point(284, 41)
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(130, 23)
        Me.Port.Text = "Port"
        '
        'PortText
        '
        Me.PortText.Location = New System.Drawing.Point(420, 41)
        Me.PortText.Name = "PortText"
        Me.PortText.Size = New System.Drawing.Size(130, 23)
        Me.PortText.Text = "PortText"
        '
        'SelectIP
        '
        Me.SelectIP.Location = New System.Drawing.Point(12, 70)
        Me.SelectIP.Name = "SelectIP"
        Me.SelectIP.Size = New System.Drawing.Size(130, 23)
        Me.SelectIP.Text = "SelectIP"
        '
        'ComboIP
        '
        Me.ComboIP.Location = New System.Drawing.Point(148, 70)
        Me.ComboIP.Name = "ComboIP"
        Me.ComboIP.Size = New System.Drawing.Size(130, 23)
        Me.ComboIP.Text = "ComboIP"
        '
        'SelectChannel
        '
        Me.SelectChannel.Location = New System.Drawing.Point(284, 70)
        Me.SelectChannel.Name = "SelectChannel"
        Me.SelectChannel.Size = New System.Drawing.Size(130, 23)
        Me.SelectChannel.Text = "SelectChannel"
        '
        'ComboCh
        '
        Me.ComboCh.Location = New System.Drawing.Point(420, 70)
        Me.ComboCh.Name = "ComboCh"
        Me.ComboCh.Size = New System.Drawing.Size(130, 23)
        Me.ComboCh.Text = "ComboCh"
        '
        'BandWidth
        '
        Me.BandWidth.Location = New System.Drawing.Point(12, 99)
        Me.BandWidth.Name = "BandWidth"
        Me.BandWidth.Size = New System.Drawing.Size(130, 23)
        Me.BandWidth.Text = "BandWidth"
        '
        'ComboBW
        '
        Me.ComboBW.Location = New System.Drawing.Point(148, 99)
        Me.ComboBW.Name = "ComboBW"
        Me.ComboBW.Size = New System.Drawing.Size(130, 23)
        Me.ComboBW.Text = "ComboBW"
        '
        'Connect
        '
        Me.Connect.Location = New System.Drawing.Point(284, 99)
        Me.Connect.Name = "Connect"
        Me.Connect.Size = New System.Drawing.Size(130, 23)
        Me.Connect.Text = "Connect"
        '
        'DisConnect
        '
        Me.DisConnect.Location = New System.Drawing.Point(420, 99)
        Me.DisConnect.Name = "DisConnect"
        Me.DisConnect.Size = New System.Drawing.Size(130, 23)
        Me.DisConnect.Text = "DisConnect"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(12, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(640, 480)
        '
        'GB
        '
        Me.GB.Controls.Add(Me.GetConfig)
        Me.GB.Controls.Add(Me.SetConfig)
        Me.GB.Controls.Add(Me.DLConfig)
        Me.GB.Controls.Add(Me.UPConfig)
        Me.GB.Controls.Add(Me.ConfirmUPCFG)
        Me.GB.Controls.Add(Me.UpFile)
        Me.GB.Controls.Add(Me.Reboot)
        Me.GB.Controls.Add(Me.GetLog)
        Me.GB.Controls.Add(Me.ListMsg)
        Me.GB.Controls.Add(Me.SetNS)
        Me.GB.Controls.Add(Me.health)
        Me.GB.Controls.Add(Me.SW_VERSION)
        Me.GB.Controls.Add(Me.SW_VERSION_TEXT)
        Me.GB.Controls.Add(Me.HW_VERSION)
        Me.GB.Controls.Add(Me.HW_VERSION_TEXT)
        Me.GB.Controls.Add(Me.Alive)
        Me.GB.Controls.Add(Me.ALIVE_TEXT)
        Me.GB.Controls.Add(Me.LabDDNS)
        Me.GB.Controls.Add(Me.TDDNS)
        Me.GB.Controls.Add(Me.DDNS)
        Me.GB.Controls.Add(Me.GetPosStr)
        Me.GB.Location = New System.Drawing.Point(714, 12)
        Me.GB.Name = "GB"
        Me.GB.Size = New System.Drawing.Size(690, 169)
        Me.GB.Text = "GB"
        '
        'GetConfig
        '
        Me.GetConfig.Location = New System.Drawing.Point(8, 20)
        Me.GetConfig.Name = "GetConfig"
        Me.GetConfig.Size = New System.Drawing.Size(130, 23)
        Me.GetConfig.Text = "GetConfig"
        '
        'SetConfig
        '
        Me.SetConfig.Location = New System.Drawing.Point(144, 20)
        Me.SetConfig.Name = "SetConfig"
        Me.SetConfig.Size = New System.Drawing.Size(130, 23)
        Me.SetConfig.Text = "SetConfig"
        '
        'DLConfig
        '
        Me.DLConfig.Location = New System.Drawing.Point(280, 20)
        Me.DLConfig.Name = "DLConfig"
        Me.DLConfig.Size = New System.Drawing.Size(130, 23)
        Me.DLConfig.Text = "DLConfig"
        '
        'UPConfig
        '
        Me.UPConfig.Location = New System.Drawing.Point(416, 20)
        Me.UPConfig.Name = "UPConfig"
        Me.UPConfig.Size = New System.Drawing.Size(130, 23)
        Me.UPConfig.Text = "UPConfig"
        '
        'ConfirmUPCFG
        '
        Me.ConfirmUPCFG.Location = New System.Drawing.Point(552, 20)
        Me.ConfirmUPCFG.Name = "ConfirmUPCFG"
        Me.ConfirmUPCFG.Size = New System.Drawing.Size(130, 23)
        Me.ConfirmUPCFG.Text = "ConfirmUPCFG"
        '
        'UpFile
        '
        Me.UpFile.Location = New System.Drawing.Point(8, 49)
        Me.UpFile.Name = "UpFile"
        Me.UpFile.Size = New System.Drawing.Size(130, 23)
        Me.UpFile.Text = "UpFile"
        '
        'Reboot
        '
        Me.Reboot.Location = New System.Drawing.Point(144, 49)
        Me.Reboot.Name = "Reboot"
        Me.Reboot.Size = New System.Drawing.Size(130, 23)
        Me.Reboot.Text = "Reboot"
        '
        'GetLog
        '
        Me.GetLog.Location = New System.Drawing.Point(280, 49)
        Me.GetLog.Name = "GetLog"
        Me.GetLog.Size = New System.Drawing.Size(130, 23)
        Me.GetLog.Text = "GetLog"
        '
        'ListMsg
        '
        Me.ListMsg.Location = New System.Drawing.Point(416, 49)
        Me.ListMsg.Name = "ListMsg"
        Me.ListMsg.Size = New System.Drawing.Size(130, 23)
        Me.ListMsg.Text = "ListMsg"
        '
        'SetNS
        '
        Me.SetNS.Location = New System.Drawing.Point(552, 49)
        Me.SetNS.Name = "SetNS"
        Me.SetNS.Size = New System.Drawing.Size(130, 23)
        Me.SetNS.Text = "SetNS"
        '
        'health
        '
        Me.health.Location = New System.Drawing.Point(8, 78)
        Me.health.Name = "health"
        Me.health.Size = New System.Drawing.Size(130, 23)
        Me.health.Text = "health"
        '
        'SW_VERSION
        '
        Me.SW_VERSION.Location = New System.Drawing.Point(144, 78)
        Me.SW_VERSION.Name = "SW_VERSION"
        Me.SW_VERSION.Size = New System.Drawing.Size(130, 23)
        Me.SW_VERSION.Text = "SW_VERSION"
        '
        'SW_VERSION_TEXT
        '
        Me.SW_VERSION_TEXT.Location = New System.Drawing.Point(280, 78)
        Me.SW_VERSION_TEXT.Name = "SW_VERSION_TEXT"
        Me.SW_VERSION_TEXT.Size = New System.Drawing.Size(130, 23)
        Me.SW_VERSION_TEXT.Text = "SW_VERSION_TEXT"
        '
        'HW_VERSION
        '
        Me.HW_VERSION.Location = New System.Drawing.Point(416, 78)
        Me.HW_VERSION.Name = "HW_VERSION"
        Me.HW_VERSION.Size = New System.Drawing.Size(130, 23)
        Me.HW_VERSION.Text = "HW_VERSION"
        '
        'HW_VERSION_TEXT
        '
        Me.HW_VERSION_TEXT.Location = New System.Drawing.Point(552, 78)
        Me.HW_VERSION_TEXT.Name = "HW_VERSION_TEXT"
        Me.HW_VERSION_TEXT.Size = New System.Drawing.Size(130, 23)
        Me.HW_VERSION_TEXT.Text = "HW_VERSION_TEXT"
        '
        'Alive
        '
        Me.Alive.Location = New System.Drawing.Point(8, 107)
        Me.Alive.Name = "Alive"
        Me.Alive.Size = New System.Drawing.Size(130, 23)
        Me.Alive.Text = "Alive"
        '
        'ALIVE_TEXT
        '
        Me.ALIVE_TEXT.Location = New System.Drawing.Point(144, 107)
        Me.ALIVE_TEXT.Name = "ALIVE_TEXT"
        Me.ALIVE_TEXT.Size = New System.Drawing.Size(130, 23)
        Me.ALIVE_TEXT.Text = "ALIVE_TEXT"
        '
        'LabDDNS
        '
        Me.LabDDNS.Location = New System.Drawing.Point(280, 107)
        Me.LabDDNS.Name = "LabDDNS"
        Me.LabDDNS.Size = New System.Drawing.Size(130, 23)
        Me.LabDDNS.Text = "LabDDNS"
        '
        'TDDNS
        '
        Me.TDDNS.Location = New System.Drawing.Point(416, 107)
        Me.TDDNS.Name = "TDDNS"
        Me.TDDNS.Size = New System.Drawing.Size(130, 23)
        Me.TDDNS.Text = "TDDNS"
        '
        'DDNS
        '
        Me.DDNS.Location = New System.Drawing.Point(552, 107)
        Me.DDNS.Name = "DDNS"
        Me.DDNS.Size = New System.Drawing.Size(130, 23)
        Me.DDNS.Text = "DDNS"
        '
        'GetPosStr
        '
        Me.GetPosStr.Location = New System.Drawing.Point(8, 136)
        Me.GetPosStr.Name = "GetPosStr"
        Me.GetPosStr.Size = New System.Drawing.Size(130, 23)
        Me.GetPosStr.Text = "GetPosStr"
        '
        'GBLive
        '
        Me.GBLive.Controls.Add(Me.Audio)
        Me.GBLive.Controls.Add(Me.Talk)
        Me.GBLive.Controls.Add(Me.Snap)
        Me.GBLive.Controls.Add(Me.Draw)
        Me.GBLive.Controls.Add(Me.Full)
        Me.GBLive.Controls.Add(Me.SwhDec)
        Me.GBLive.Controls.Add(Me.MState)
        Me.GBLive.Controls.Add(Me.AState)
        Me.GBLive.Controls.Add(Me.LState)
        Me.GBLive.Controls.Add(Me.GetMotion)
        Me.GBLive.Controls.Add(Me.DVRTime)
        Me.GBLive.Controls.Add(Me.TBDT)
        Me.GBLive.Controls.Add(Me.VideoTime)
        Me.GBLive.Controls.Add(Me.TBVT)
        Me.GBLive.Controls.Add(Me.UTCTime)
        Me.GBLive.Controls.Add(Me.TBUT)
        Me.GBLive.Location = New System.Drawing.Point(714, 187)
        Me.GBLive.Name = "GBLive"
        Me.GBLive.Size = New System.Drawing.Size(690, 140)
        Me.GBLive.Text = "GBLive"
        '
        'Audio
        '
        Me.Audio.Location = New System.Drawing.Point(8, 20)
        Me.Audio.Name = "Audio"
        Me.Audio.Size = New System.Drawing.Size(130, 23)
        Me.Audio.Text = "Audio"
        '
        'Talk
        '
        Me.Talk.Location = New System.Drawing.Point(144, 20)
        Me.Talk.Name = "Talk"
        Me.Talk.Size = New System.Drawing.Size(130, 23)
        Me.Talk.Text = "Talk"
        '
        'Snap
        '
        Me.Snap.Location = New System.Drawing.Point(280, 20)
        Me.Snap.Name = "Snap"
        Me.Snap.Size = New System.Drawing.Size(130, 23)
        Me.Snap.Text = "Snap"
        '
        'Draw
        '
        Me.Draw.Location = New System.Drawing.Point(416, 20)
        Me.Draw.Name = "Draw"
        Me.Draw.Size = New System.Drawing.Size(130, 23)
        Me.Draw.Text = "Draw"
        '
        'Full
        '
        Me.Full.Location = New System.Drawing.Point(552, 20)
        Me.Full.Name = "Full"
        Me.Full.Size = New System.Drawing.Size(130, 23)
        Me.Full.Text = "Full"
        '
        'SwhDec
        '
        Me.SwhDec.Location = New System.Drawing.Point(8, 49)
        Me.SwhDec.Name = "SwhDec"
        Me.SwhDec.Size = New System.Drawing.Size(130, 23)
        Me.SwhDec.Text = "SwhDec"
        '
        'MState
        '
        Me.MState.Location = New System.Drawing.Point(144, 49)
        Me.MState.Name = "MState"
        Me.MState.Size = New System.Drawing.Size(130, 23)
        Me.MState.Text = "MState"
        '
        'AState
        '
        Me.AState.Location = New System.Drawing.Point(280, 49)
        Me.AState.Name = "AState"
        Me.AState.Size = New System.Drawing.Size(130, 23)
        Me.AState.Text = "AState"
        '
        'LState
        '
        Me.LState.Location = New System.Drawing.Point(416, 49)
        Me.LState.Name = "LState"
        Me.LState.Size = New System.Drawing.Size(130, 23)
        Me.LState.Text = "LState"
        '
        'GetMotion
        '
        Me.GetMotion.Location = New System.Drawing.Point(552, 49)
        Me.GetMotion.Name = "GetMotion"
        Me.GetMotion.Size = New System.Drawing.Size(130, 23)
        Me.GetMotion.Text = "GetMotion"
        '
        'DVRTime
        '
        Me.DVRTime.Location = New System.Drawing.Point(8, 78)
        Me.DVRTime.Name = "DVRTime"
        Me.DVRTime.Size = New System.Drawing.Size(130, 23)
        Me.DVRTime.Text = "DVRTime"
        '
        'TBDT
        '
        Me.TBDT.Location = New System.Drawing.Point(144, 78)
        Me.TBDT.Name = "TBDT"
        Me.TBDT.Size = New System.Drawing.Size(130, 23)
        Me.TBDT.Text = "TBDT"
        '
        'VideoTime
        '
        Me.VideoTime.Location = New System.Drawing.Point(280, 78)
        Me.VideoTime.Name = "VideoTime"
        Me.VideoTime.Size = New System.Drawing.Size(130, 23)
        Me.VideoTime.Text = "VideoTime"
        '
        'TBVT
        '
        Me.TBVT.Location = New System.Drawing.Point(416, 78)
        Me.TBVT.Name = "TBVT"
        Me.TBVT.Size = New System.Drawing.Size(130, 23)
        Me.TBVT.Text = "TBVT"
        '
        'UTCTime
        '
        Me.UTCTime.Location = New System.Drawing.Point(552, 78)
        Me.UTCTime.Name = "UTCTime"
        Me.UTCTime.Size = New System.Drawing.Size(130, 23)
        Me.UTCTime.Text = "UTCTime"
        '
        'TBUT
        '
        Me.TBUT.Location = New System.Drawing.Point(8, 107)
        Me.TBUT.Name = "TBUT"
        Me.TBUT.Size = New System.Drawing.Size(130, 23)
        Me.TBUT.Text = "TBUT"
        '
        'PTZGB
        '
        Me.PTZGB.Controls.Add(Me.SelGoPreset)
        Me.PTZGB.Controls.Add(Me.ComboGoPreset)
        Me.PTZGB.Controls.Add(Me.GoPreset)
        Me.PTZGB.Controls.Add(Me.SelSetPreset)
        Me.PTZGB.Controls.Add(Me.ComboSetpreset)
        Me.PTZGB.Controls.Add(Me.SetPreset)
        Me.PTZGB.Controls.Add(Me.Percent)
        Me.PTZGB.Controls.Add(Me.CBPercent)
        Me.PTZGB.Controls.Add(Me.PTZUp)
        Me.PTZGB.Controls.Add(Me.PTZDown)
        Me.PTZGB.Controls.Add(Me.PTZLeft)
        Me.PTZGB.Controls.Add(Me.PTZRight)
        Me.PTZGB.Controls.Add(Me.ZoomIn)
        Me.PTZGB.Controls.Add(Me.ZoomOut)
        Me.PTZGB.Controls.Add(Me.FocusNear)
        Me.PTZGB.Controls.Add(Me.FocusFar)
        Me.PTZGB.Controls.Add(Me.AutoFocus)
        Me.PTZGB.Controls.Add(Me.IRISOpen)
        Me.PTZGB.Controls.Add(Me.IRISClose)
        Me.PTZGB.Location = New System.Drawing.Point(714, 333)
        Me.PTZGB.Name = "PTZGB"
        Me.PTZGB.Size = New System.Drawing.Size(690, 140)
        Me.PTZGB.Text = "PTZGB"
        '
        'SelGoPreset
        '
        Me.SelGoPreset.Location = New System.Drawing.Point(8, 20)
        Me.SelGoPreset.Name = "SelGoPreset"
        Me.SelGoPreset.Size = New System.Drawing.Size(130, 23)
        Me.SelGoPreset.Text = "SelGoPreset"
        '
        'ComboGoPreset
        '
        Me.ComboGoPreset.Location = New System.Drawing.Point(144, 20)
        Me.ComboGoPreset.Name = "ComboGoPreset"
        Me.ComboGoPreset.Size = New System.Drawing.Size(130, 23)
        Me.ComboGoPreset.Text = "ComboGoPreset"
        '
        'GoPreset
        '
        Me.GoPreset.Location = New System.Drawing.Point(280, 20)
        Me.GoPreset.Name = "GoPreset"
        Me.GoPreset.Size = New System.Drawing.Size(130, 23)
        Me.GoPreset.Text = "GoPreset"
        '
        'SelSetPreset
        '
        Me.SelSetPreset.Location = New System.Drawing.Point(416, 20)
        Me.SelSetPreset.Name = "SelSetPreset"
        Me.SelSetPreset.Size = New System.Drawing.Size(130, 23)
        Me.SelSetPreset.Text = "SelSetPreset"
        '
        'ComboSetpreset
        '
        Me.ComboSetpreset.Location = New System.Drawing.Point(552, 20)
        Me.ComboSetpreset.Name = "ComboSetpreset"
        Me.ComboSetpreset.Size = New System.Drawing.Size(130, 23)
        Me.ComboSetpreset.Text = "ComboSetpreset"
        '
        'SetPreset
        '
        Me.SetPreset.Location = New System.Drawing.Point(8, 49)
        Me.SetPreset.Name = "SetPreset"
        Me.SetPreset.Size = New System.Drawing.Size(130, 23)
        Me.SetPreset.Text = "SetPreset"
        '
        'Percent
        '
        Me.Percent.Location = New System.Drawing.Point(144, 49)
        Me.Percent.Name = "Percent"
        Me.Percent.Size = New System.Drawing.Size(130, 23)
        Me.Percent.Text = "Percent"
        '
        'CBPercent
        '
        Me.CBPercent.Location = New System.Drawing.Point(280, 49)
        Me.CBPercent.Name = "CBPercent"
        Me.CBPercent.Size = New System.Drawing.Size(130, 23)
        Me.CBPercent.Text = "CBPercent"
        '
        'PTZUp
        '
        Me.PTZUp.Location = New System.Drawing.Point(416, 49)
        Me.PTZUp.Name = "PTZUp"
        Me.PTZUp.Size = New System.Drawing.Size(130, 23)
        Me.PTZUp.Text = "PTZUp"
        '
        'PTZDown
        '
        Me.PTZDown.Location = New System.Drawing.Point(552, 49)
        Me.PTZDown.Name = "PTZDown"
        Me.PTZDown.Size = New System.Drawing.Size(130, 23)
        Me.PTZDown.Text = "PTZDown"
        '
        'PTZLeft
        '
        Me.PTZLeft.Location = New System.Drawing.Point(8, 78)
        Me.PTZLeft.Name = "PTZLeft"
        Me.PTZLeft.Size = New System.Drawing.Size(130, 23)
        Me.PTZLeft.Text = "PTZLeft"
        '
        'PTZRight
        '
        Me.PTZRight.Location = New System.Drawing.Point(144, 78)
        Me.PTZRight.Name = "PTZRight"
        Me.PTZRight.Size = New System.Drawing.Size(130, 23)
        Me.PTZRight.Text = "PTZRight"
        '
        'ZoomIn
        '
        Me.ZoomIn.Location = New System.Drawing.Point(280, 78)
        Me.ZoomIn.Name = "ZoomIn"
        Me.ZoomIn.Size = New System.Drawing.Size(130, 23)
        Me.ZoomIn.Text = "ZoomIn"
        '
        'ZoomOut
        '
        Me.ZoomOut.Location = New System.Drawing.Point(416, 78)
        Me.ZoomOut.Name = "ZoomOut"
        Me.ZoomOut.Size = New System.Drawing.Size(130, 23)
        Me.ZoomOut.Text = "ZoomOut"
        '
        'FocusNear
        '
        Me.FocusNear.Location = New System.Drawing.Point(552, 78)
        Me.FocusNear.Name = "FocusNear"
        Me.FocusNear.Size = New System.Drawing.Size(130, 23)
        Me.FocusNear.Text = "FocusNear"
        '
        'FocusFar
        '
        Me.FocusFar.Location = New System.Drawing.Point(8, 107)
        Me.FocusFar.Name = "FocusFar"
        Me.FocusFar.Size = New System.Drawing.Size(130, 23)
        Me.FocusFar.Text = "FocusFar"
        '
        'AutoFocus
        '
        Me.AutoFocus.Location = New System.Drawing.Point(144, 107)
        Me.AutoFocus.Name = "AutoFocus"
        Me.AutoFocus.Size = New System.Drawing.Size(130, 23)
        Me.AutoFocus.Text = "AutoFocus"
        '
        'IRISOpen
        '
        Me.IRISOpen.Location = New System.Drawing.Point(280, 107)
        Me.IRISOpen.Name = "IRISOpen"
        Me.IRISOpen.Size = New System.Drawing.Size(130, 23)
        Me.IRISOpen.Text = "IRISOpen"
        '
        'IRISClose
        '
        Me.IRISClose.Location = New System.Drawing.Point(416, 107)
        Me.IRISClose.Name = "IRISClose"
        Me.IRISClose.Size = New System.Drawing.Size(130, 23)
        Me.IRISClose.Text = "IRISClose"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Resolution)
        Me.GroupBox1.Controls.Add(Me.ComboRsn)
        Me.GroupBox1.Controls.Add(Me.Format)
        Me.GroupBox1.Controls.Add(Me.ComboFmt)
        Me.GroupBox1.Controls.Add(Me.GetMaxPPS)
        Me.GroupBox1.Location = New System.Drawing.Point(714, 479)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(690, 53)
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Resolution
        '
        Me.Resolution.Location = New System.Drawing.Point(8, 20)
        Me.Resolution.Name = "Resolution"
        Me.Resolution.Size = New System.Drawing.Size(130, 23)
        Me.Resolution.Text = "Resolution"
        '
        'ComboRsn
        '
        Me.ComboRsn.Location = New System.Drawing.Point(144, 20)
        Me.ComboRsn.Name = "ComboRsn"
        Me.ComboRsn.Size = New System.Drawing.Size(130, 23)
        Me.ComboRsn.Text = "ComboRsn"
        '
        'Format
        '
        Me.Format.Location = New System.Drawing.Point(280, 20)
        Me.Format.Name = "Format"
        Me.Format.Size = New System.Drawing.Size(130, 23)
        Me.Format.Text = "Format"
        '
        'ComboFmt
        '
        Me.ComboFmt.Location = New System.Drawing.Point(416, 20)
        Me.ComboFmt.Name = "ComboFmt"
        Me.ComboFmt.Size = New System.Drawing.Size(130, 23)
        Me.ComboFmt.Text = "ComboFmt"
        '
        'GetMaxPPS
        '
        Me.GetMaxPPS.Location = New System.Drawing.Point(552, 20)
        Me.GetMaxPPS.Name = "GetMaxPPS"
        Me.GetMaxPPS.Size = New System.Drawing.Size(130, 23)
        Me.GetMaxPPS.Text = "GetMaxPPS"
        '
        'GBNONSHOW
        '
        Me.GBNONSHOW.Controls.Add(Me.Button1)
        Me.GBNONSHOW.Controls.Add(Me.Button2)
        Me.GBNONSHOW.Controls.Add(Me.Button3)
        Me.GBNONSHOW.Controls.Add(Me.Button4)
        Me.GBNONSHOW.Controls.Add(Me.Button5)
        Me.GBNONSHOW.Location = New System.Drawing.Point(714, 538)
        Me.GBNONSHOW.Name = "GBNONSHOW"
        Me.GBNONSHOW.Size = New System.Drawing.Size(690, 53)
        Me.GBNONSHOW.Text = "GBNONSHOW"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 23)
        Me.Button1.Text = "Button1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(144, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 23)
        Me.Button2.Text = "Button2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(280, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 23)
        Me.Button3.Text = "Button3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(416, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 23)
        Me.Button4.Text = "Button4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(552, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 23)
        Me.Button5.Text = "Button5"
        '
        'GBRecord
        '
        Me.GBRecord.Controls.Add(Me.Record)
        Me.GBRecord.Controls.Add(Me.RecStop)
        Me.GBRecord.Controls.Add(Me.EZRecord)
        Me.GBRecord.Controls.Add(Me.RecMode)
        Me.GBRecord.Location = New System.Drawing.Point(714, 597)
        Me.GBRecord.Name = "GBRecord"
        Me.GBRecord.Size = New System.Drawing.Size(690, 53)
        Me.GBRecord.Text = "GBRecord"
        '
        'Record
        '
        Me.Record.Location = New System.Drawing.Point(8, 20)
        Me.Record.Name = "Record"
        Me.Record.Size = New System.Drawing.Size(130, 23)
        Me.Record.Text = "Record"
        '
        'RecStop
        '
        Me.RecStop.Location = New System.Drawing.Point(144, 20)
        Me.RecStop.Name = "RecStop"
        Me.RecStop.Size = New System.Drawing.Size(130, 23)
        Me.RecStop.Text = "RecStop"
        '
        'EZRecord
        '
        Me.EZRecord.Location = New System.Drawing.Point(280, 20)
        Me.EZRecord.Name = "EZRecord"
        Me.EZRecord.Size = New System.Drawing.Size(130, 23)
        Me.EZRecord.Text = "EZRecord"
        '
        'RecMode
        '
        Me.RecMode.Location = New System.Drawing.Point(416, 20)
        Me.RecMode.Name = "RecMode"
        Me.RecMode.Size = New System.Drawing.Size(130, 23)
        Me.RecMode.Text = "RecMode"
        '
        'GBVStream
        '
        Me.GBVStream.Controls.Add(Me.which_kind_of_stream)
        Me.GBVStream.Controls.Add(Me.CombGStream)
        Me.GBVStream.Controls.Add(Me.GetVStream)
        Me.GBVStream.Controls.Add(Me.StreamKPBS)
        Me.GBVStream.Controls.Add(Me.ComboKPBS)
        Me.GBVStream.Controls.Add(Me.SetVS)
        Me.GBVStream.Location = New System.Drawing.Point(714, 656)
        Me.GBVStream.Name = "GBVStream"
        Me.GBVStream.Size = New System.Drawing.Size(690, 82)
        Me.GBVStream.Text = "GBVStream"
        '
        'which_kind_of_stream
        '
        Me.which_kind_of_stream.Location = New System.Drawing.Point(8, 20)
        Me.which_kind_of_stream.Name = "which_kind_of_stream"
        Me.which_kind_of_stream.Size = New System.Drawing.Size(130, 23)
        Me.which_kind_of_stream.Text = "which_kind_of_stream"
        '
        'CombGStream
        '
        Me.CombGStream.Location = New System.Drawing.Point(144, 20)
        Me.CombGStream.Name = "CombGStream"
        Me.CombGStream.Size = New System.Drawing.Size(130, 23)
        Me.CombGStream.Text = "CombGStream"
        '
        'GetVStream
        '
        Me.GetVStream.Location = New System.Drawing.Point(280, 20)
        Me.GetVStream.Name = "GetVStream"
        Me.GetVStream.Size = New System.Drawing.Size(130, 23)
        Me.GetVStream.Text = "GetVStream"
        '
        'StreamKPBS
        '
        Me.StreamKPBS.Location = New System.Drawing.Point(8, 49)
        Me.StreamKPBS.Name = "StreamKPBS"
        Me.StreamKPBS.Size = New System.Drawing.Size(130, 23)
        Me.StreamKPBS.Text = "StreamKPBS"
        '
        'ComboKPBS
        '
        Me.ComboKPBS.Location = New System.Drawing.Point(144, 49)
        Me.ComboKPBS.Name = "ComboKPBS"
        Me.ComboKPBS.Size = New System.Drawing.Size(130, 23)
        Me.ComboKPBS.Text = "ComboKPBS"
        '
        'SetVS
        '
        Me.SetVS.Location = New System.Drawing.Point(280, 49)
        Me.SetVS.Name = "SetVS"
        Me.SetVS.Size = New System.Drawing.Size(130, 23)
        Me.SetVS.Text = "SetVS"
        '
        'GBEvent
        '
        Me.GBEvent.Controls.Add(Me.LBEventTime)
        Me.GBEvent.Controls.Add(Me.ComboEvent)
        Me.GBEvent.Controls.Add(Me.EStart)
        Me.GBEvent.Controls.Add(Me.EStop)
        Me.GBEvent.Controls.Add(Me.EStartPage)
        Me.GBEvent.Controls.Add(Me.EPrePage)
        Me.GBEvent.Controls.Add(Me.ENextPage)
        Me.GBEvent.Location = New System.Drawing.Point(714, 744)
        Me.GBEvent.Name = "GBEvent"
        Me.GBEvent.Size = New System.Drawing.Size(690, 82)
        Me.GBEvent.Text = "GBEvent"
        '
        'LBEventTime
        '
        Me.LBEventTime.Location = New System.Drawing.Point(8, 20)
        Me.LBEventTime.Name = "LBEventTime"
        Me.LBEventTime.Size = New System.Drawing.Size(130, 23)
        Me.LBEventTime.Text = "LBEventTime"
        '
        'ComboEvent
        '
        Me.ComboEvent.Location = New System.Drawing.Point(144, 20)
        Me.ComboEvent.Name = "ComboEvent"
        Me.ComboEvent.Size = New System.Drawing.Size(130, 23)
        Me.ComboEvent.Text = "ComboEvent"
        '
        'EStart
        '
        Me.EStart.Location = New System.Drawing.Point(280, 20)
        Me.EStart.Name = "EStart"
        Me.EStart.Size = New System.Drawing.Size(130, 23)
        Me.EStart.Text = "EStart"
        '
        'EStop
        '
        Me.EStop.Location = New System.Drawing.Point(416, 20)
        Me.EStop.Name = "EStop"
        Me.EStop.Size = New System.Drawing.Size(130, 23)
        Me.EStop.Text = "EStop"
        '
        'EStartPage
        '
        Me.EStartPage.Location = New System.Drawing.Point(8, 49)
        Me.EStartPage.Name = "EStartPage"
        Me.EStartPage.Size = New System.Drawing.Size(130, 23)
        Me.EStartPage.Text = "EStartPage"
        '
        'EPrePage
        '
        Me.EPrePage.Location = New System.Drawing.Point(144, 49)
        Me.EPrePage.Name = "EPrePage"
        Me.EPrePage.Size = New System.Drawing.Size(130, 23)
        Me.EPrePage.Text = "EPrePage"
        '
        'ENextPage
        '
        Me.ENextPage.Location = New System.Drawing.Point(280, 49)
        Me.ENextPage.Name = "ENextPage"
        Me.ENextPage.Size = New System.Drawing.Size(130, 23)
        Me.ENextPage.Text = "ENextPage"
        '
        'GBArchive
        '
        Me.GBArchive.Controls.Add(Me.SelArcTime)
        Me.GBArchive.Controls.Add(Me.ComboArc)
        Me.GBArchive.Controls.Add(Me.GetArcTime)
        Me.GBArchive.Controls.Add(Me.StartArchive)
        Me.GBArchive.Controls.Add(Me.StopArc)
        Me.GBArchive.Controls.Add(Me.Label2)
        Me.GBArchive.Controls.Add(Me.FileSize_Text)
        Me.GBArchive.Location = New System.Drawing.Point(714, 832)
        Me.GBArchive.Name = "GBArchive"
        Me.GBArchive.Size = New System.Drawing.Size(690, 82)
        Me.GBArchive.Text = "GBArchive"
        '
        'SelArcTime
        '
        Me.SelArcTime.Location = New System.Drawing.Point(8, 20)
        Me.SelArcTime.Name = "SelArcTime"
        Me.SelArcTime.Size = New System.Drawing.Size(130, 23)
        Me.SelArcTime.Text = "SelArcTime"
        '
        'ComboArc
        '
        Me.ComboArc.Location = New System.Drawing.Point(144, 20)
        Me.ComboArc.Name = "ComboArc"
        Me.ComboArc.Size = New System.Drawing.Size(130, 23)
        Me.ComboArc.Text = "ComboArc"
        '
        'GetArcTime
        '
        Me.GetArcTime.Location = New System.Drawing.Point(280, 20)
        Me.GetArcTime.Name = "GetArcTime"
        Me.GetArcTime.Size = New System.Drawing.Size(130, 23)
        Me.GetArcTime.Text = "GetArcTime"
        '
        'StartArchive
        '
        Me.StartArchive.Location = New System.Drawing.Point(416, 20)
        Me.StartArchive.Name = "StartArchive"
        Me.StartArchive.Size = New System.Drawing.Size(130, 23)
        Me.StartArchive.Text = "StartArchive"
        '
        'StopArc
        '
        Me.StopArc.Location = New System.Drawing.Point(8, 49)
        Me.StopArc.Name = "StopArc"
        Me.StopArc.Size = New System.Drawing.Size(130, 23)
        Me.StopArc.Text = "StopArc"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(144, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 23)
        Me.Label2.Text = "Label2"
        '
        'FileSize_Text
        '
        Me.FileSize_Text.Location = New System.Drawing.Point(280, 49)
        Me.FileSize_Text.Name = "FileSize_Text"
        Me.FileSize_Text.Size = New System.Drawing.Size(130, 23)
        Me.FileSize_Text.Text = "FileSize_Text"
        '
        'PBGB
        '
        Me.PBGB.Controls.Add(Me.SelPBTime)
        Me.PBGB.Controls.Add(Me.ComboPBT)
        Me.PBGB.Controls.Add(Me.GetPBTime)
        Me.PBGB.Controls.Add(Me.PlayBack)
        Me.PBGB.Controls.Add(Me.PBStop)
        Me.PBGB.Controls.Add(Me.PBPause)
        Me.PBGB.Controls.Add(Me.PBFastForawrd)
        Me.PBGB.Controls.Add(Me.PBFastRewind)
        Me.PBGB.Controls.Add(Me.PBStepForward)
        Me.PBGB.Controls.Add(Me.PBStepRewind)
        Me.PBGB.Controls.Add(Me.PBTest)
        Me.PBGB.Controls.Add(Me.PBTestStop)
        Me.PBGB.Controls.Add(Me.Label1)
        Me.PBGB.Controls.Add(Me.PBStatus_Text)
        Me.PBGB.Controls.Add(Me.TrackBar1)
        Me.PBGB.Location = New System.Drawing.Point(12, 620)
        Me.PBGB.Name = "PBGB"
        Me.PBGB.Size = New System.Drawing.Size(690, 162)
        Me.PBGB.Text = "PBGB"
        '
        'SelPBTime
        '
        Me.SelPBTime.Location = New System.Drawing.Point(8, 20)
        Me.SelPBTime.Name = "SelPBTime"
        Me.SelPBTime.Size = New System.Drawing.Size(130, 23)
        Me.SelPBTime.Text = "SelPBTime"
        '
        'ComboPBT
        '
        Me.ComboPBT.Location = New System.Drawing.Point(144, 20)
        Me.ComboPBT.Name = "ComboPBT"
        Me.ComboPBT.Size = New System.Drawing.Size(130, 23)
        Me.ComboPBT.Text = "ComboPBT"
        '
        'GetPBTime
        '
        Me.GetPBTime.Location = New System.Drawing.Point(280, 20)
        Me.GetPBTime.Name = "GetPBTime"
        Me.GetPBTime.Size = New System.Drawing.Size(130, 23)
        Me.GetPBTime.Text = "GetPBTime"
        '
        'PlayBack
        '
        Me.PlayBack.Location = New System.Drawing.Point(416, 20)
        Me.PlayBack.Name = "PlayBack"
        Me.PlayBack.Size = New System.Drawing.Size(130, 23)
        Me.PlayBack.Text = "PlayBack"
        '
        'PBStop
        '
        Me.PBStop.Location = New System.Drawing.Point(552, 20)
        Me.PBStop.Name = "PBStop"
        Me.PBStop.Size = New System.Drawing.Size(130, 23)
        Me.PBStop.Text = "PBStop"
        '
        'PBPause
        '
        Me.PBPause.Location = New System.Drawing.Point(8, 49)
        Me.PBPause.Name = "PBPause"
        Me.PBPause.Size = New System.Drawing.Size(130, 23)
        Me.PBPause.Text = "PBPause"
        '
        'PBFastForawrd
        '
        Me.PBFastForawrd.Location = New System.Drawing.Point(144, 49)
        Me.PBFastForawrd.Name = "PBFastForawrd"
        Me.PBFastForawrd.Size = New System.Drawing.Size(130, 23)
        Me.PBFastForawrd.Text = "PBFastForawrd"
        '
        'PBFastRewind
        '
        Me.PBFastRewind.Location = New System.Drawing.Point(280, 49)
        Me.PBFastRewind.Name = "PBFastRewind"
        Me.PBFastRewind.Size = New System.Drawing.Size(130, 23)
        Me.PBFastRewind.Text = "PBFastRewind"
        '
        'PBStepForward
        '
        Me.PBStepForward.Location = New System.Drawing.Point(416, 49)
        Me.PBStepForward.Name = "PBStepForward"
        Me.PBStepForward.Size = New System.Drawing.Size(130, 23)
        Me.PBStepForward.Text = "PBStepForward"
        '
        'PBStepRewind
        '
        Me.PBStepRewind.Location = New System.Drawing.Point(552, 49)
        Me.PBStepRewind.Name = "PBStepRewind"
        Me.PBStepRewind.Size = New System.Drawing.Size(130, 23)
        Me.PBStepRewind.Text = "PBStepRewind"
        '
        'PBTest
        '
        Me.PBTest.Location = New System.Drawing.Point(8, 78)
        Me.PBTest.Name = "PBTest"
        Me.PBTest.Size = New System.Drawing.Size(130, 23)
        Me.PBTest.Text = "PBTest"
        '
        'PBTestStop
        '
        Me.PBTestStop.Location = New System.Drawing.Point(144, 78)
        Me.PBTestStop.Name = "PBTestStop"
        Me.PBTestStop.Size = New System.Drawing.Size(130, 23)
        Me.PBTestStop.Text = "PBTestStop"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(280, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 23)
        Me.Label1.Text = "Label1"
        '
        'PBStatus_Text
        '
        Me.PBStatus_Text.Location = New System.Drawing.Point(416, 78)
        Me.PBStatus_Text.Name = "PBStatus_Text"
        Me.PBStatus_Text.Size = New System.Drawing.Size(130, 23)
        Me.PBStatus_Text.Text = "PBStatus_Text"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(8, 107)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(674, 45)
        '
        'GBFileProcess
        '
        Me.GBFileProcess.Controls.Add(Me.SelectFPB)
        Me.GBFileProcess.Controls.Add(Me.ComboFPB)
        Me.GBFileProcess.Controls.Add(Me.FPBOpen)
        Me.GBFileProcess.Controls.Add(Me.FPBClose)
        Me.GBFileProcess.Controls.Add(Me.FPBStop)
        Me.GBFileProcess.Controls.Add(Me.FPBPause)
        Me.GBFileProcess.Controls.Add(Me.FPBResume)
        Me.GBFileProcess.Controls.Add(Me.FPBForward)
        Me.GBFileProcess.Controls.Add(Me.FPBRewind)
        Me.GBFileProcess.Controls.Add(Me.FPBForWAdv)
        Me.GBFileProcess.Controls.Add(Me.FPBReWAdv)
        Me.GBFileProcess.Controls.Add(Me.FPBAudio)
        Me.GBFileProcess.Controls.Add(Me.FPBSnap)
        Me.GBFileProcess.Controls.Add(Me.FPBThread)
        Me.GBFileProcess.Controls.Add(Me.FPBMState)
        Me.GBFileProcess.Controls.Add(Me.FPBAState)
        Me.GBFileProcess.Controls.Add(Me.FPBLState)
        Me.GBFileProcess.Controls.Add(Me.FPBVideoTime)
        Me.GBFileProcess.Controls.Add(Me.FPBVT)
        Me.GBFileProcess.Controls.Add(Me.frame1)
        Me.GBFileProcess.Controls.Add(Me.frame2)
        Me.GBFileProcess.Controls.Add(Me.ftime1)
        Me.GBFileProcess.Controls.Add(Me.ftime2)
        Me.GBFileProcess.Controls.Add(Me.TrackBar2)
        Me.GBFileProcess.Location = New System.Drawing.Point(12, 788)
        Me.GBFileProcess.Name = "GBFileProcess"
        Me.GBFileProcess.Size = New System.Drawing.Size(690, 220)
        Me.GBFileProcess.Text = "GBFileProcess"
        '
        'SelectFPB
        '
        Me.SelectFPB.Location = New System.Drawing.Point(8, 20)
        Me.SelectFPB.Name = "SelectFPB"
        Me.SelectFPB.Size = New System.Drawing.Size(130, 23)
        Me.SelectFPB.Text = "SelectFPB"
        '
        'ComboFPB
        '
        Me.ComboFPB.Location = New System.Drawing.Point(144, 20)
        Me.ComboFPB.Name = "ComboFPB"
        Me.ComboFPB.Size = New System.Drawing.Size(130, 23)
        Me.ComboFPB.Text = "ComboFPB"
        '
        'FPBOpen
        '
        Me.FPBOpen.Location = New System.Drawing.Point(280, 20)
        Me.FPBOpen.Name = "FPBOpen"
        Me.FPBOpen.Size = New System.Drawing.Size(130, 23)
        Me.FPBOpen.Text = "FPBOpen"
        '
        'FPBClose
        '
        Me.FPBClose.Location = New System.Drawing.Point(416, 20)
        Me.FPBClose.Name = "FPBClose"
        Me.FPBClose.Size = New System.Drawing.Size(130, 23)
        Me.FPBClose.Text = "FPBClose"
        '
        'FPBStop
        '
        Me.FPBStop.Location = New System.Drawing.Point(552, 20)
        Me.FPBStop.Name = "FPBStop"
        Me.FPBStop.Size = New System.Drawing.Size(130, 23)
        Me.FPBStop.Text = "FPBStop"
        '
        'FPBPause
        '
        Me.FPBPause.Location = New System.Drawing.Point(8, 49)
        Me.FPBPause.Name = "FPBPause"
        Me.FPBPause.Size = New System.Drawing.Size(130, 23)
        Me.FPBPause.Text = "FPBPause"
        '
        'FPBResume
        '
        Me.FPBResume.Location = New System.Drawing.Point(144, 49)
        Me.FPBResume.Name = "FPBResume"
        Me.FPBResume.Size = New System.Drawing.Size(130, 23)
        Me.FPBResume.Text = "FPBResume"
        '
        'FPBForward
        '
        Me.FPBForward.Location = New System.Drawing.Point(280, 49)
        Me.FPBForward.Name = "FPBForward"
        Me.FPBForward.Size = New System.Drawing.Size(130, 23)
        Me.FPBForward.Text = "FPBForward"
        '
        'FPBRewind
        '
        Me.FPBRewind.Location = New System.Drawing.Point(416, 49)
        Me.FPBRewind.Name = "FPBRewind"
        Me.FPBRewind.Size = New System.Drawing.Size(130, 23)
        Me.FPBRewind.Text = "FPBRewind"
        '
        'FPBForWAdv
        '
        Me.FPBForWAdv.Location = New System.Drawing.Point(552, 49)
        Me.FPBForWAdv.Name = "FPBForWAdv"
        Me.FPBForWAdv.Size = New System.Drawing.Size(130, 23)
        Me.FPBForWAdv.Text = "FPBForWAdv"
        '
        'FPBReWAdv
        '
        Me.FPBReWAdv.Location = New System.Drawing.Point(8, 78)
        Me.FPBReWAdv.Name = "FPBReWAdv"
        Me.FPBReWAdv.Size = New System.Drawing.Size(130, 23)
        Me.FPBReWAdv.Text = "FPBReWAdv"
        '
        'FPBAudio
        '
        Me.FPBAudio.Location = New System.Drawing.Point(144, 78)
        Me.FPBAudio.Name = "FPBAudio"
        Me.FPBAudio.Size = New System.Drawing.Size(130, 23)
        Me.FPBAudio.Text = "FPBAudio"
        '
        'FPBSnap
        '
        Me.FPBSnap.Location = New System.Drawing.Point(280, 78)
        Me.FPBSnap.Name = "FPBSnap"
        Me.FPBSnap.Size = New System.Drawing.Size(130, 23)
        Me.FPBSnap.Text = "FPBSnap"
        '
        'FPBThread
        '
        Me.FPBThread.Location = New System.Drawing.Point(416, 78)
        Me.FPBThread.Name = "FPBThread"
        Me.FPBThread.Size = New System.Drawing.Size(130, 23)
        Me.FPBThread.Text = "FPBThread"
        '
        'FPBMState
        '
        Me.FPBMState.Location = New System.Drawing.Point(552, 78)
        Me.FPBMState.Name = "FPBMState"
        Me.FPBMState.Size = New System.Drawing.Size(130, 23)
        Me.FPBMState.Text = "FPBMState"
        '
        'FPBAState
        '
        Me.FPBAState.Location = New System.Drawing.Point(8, 107)
        Me.FPBAState.Name = "FPBAState"
        Me.FPBAState.Size = New System.Drawing.Size(130, 23)
        Me.FPBAState.Text = "FPBAState"
        '
        'FPBLState
        '
        Me.FPBLState.Location = New System.Drawing.Point(144, 107)
        Me.FPBLState.Name = "FPBLState"
        Me.FPBLState.Size = New System.Drawing.Size(130, 23)
        Me.FPBLState.Text = "FPBLState"
        '
        'FPBVideoTime
        '
        Me.FPBVideoTime.Location = New System.Drawing.Point(280, 107)
        Me.FPBVideoTime.Name = "FPBVideoTime"
        Me.FPBVideoTime.Size = New System.Drawing.Size(130, 23)
        Me.FPBVideoTime.Text = "FPBVideoTime"
        '
        'FPBVT
        '
        Me.FPBVT.Location = New System.Drawing.Point(416, 107)
        Me.FPBVT.Name = "FPBVT"
        Me.FPBVT.Size = New System.Drawing.Size(130, 23)
        Me.FPBVT.Text = "FPBVT"
        '
        'frame1
        '
        Me.frame1.Location = New System.Drawing.Point(552, 107)
        Me.frame1.Name = "frame1"
        Me.frame1.Size = New System.Drawing.Size(130, 23)
        Me.frame1.Text = "frame1"
        '
        'frame2
        '
        Me.frame2.Location = New System.Drawing.Point(8, 136)
        Me.frame2.Name = "frame2"
        Me.frame2.Size = New System.Drawing.Size(130, 23)
        Me.frame2.Text = "frame2"
        '
        'ftime1
        '
        Me.ftime1.Location = New System.Drawing.Point(144, 136)
        Me.ftime1.Name = "ftime1"
        Me.ftime1.Size = New System.Drawing.Size(130, 23)
        Me.ftime1.Text = "ftime1"
        '
        'ftime2
        '
        Me.ftime2.Location = New System.Drawing.Point(280, 136)
        Me.ftime2.Name = "ftime2"
        Me.ftime2.Size = New System.Drawing.Size(130, 23)
        Me.ftime2.Text = "ftime2"
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(8, 165)
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(674, 45)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1416, 1020)
        Me.Controls.Add(Me.UserName)
        Me.Controls.Add(Me.UserText)
        Me.Controls.Add(Me.PassWord)
        Me.Controls.Add(Me.PassText)
        Me.Controls.Add(Me.IP)
        Me.Controls.Add(Me.IPText)
        Me.Controls.Add(Me.Port)
        Me.Controls.Add(Me.PortText)
        Me.Controls.Add(Me.SelectIP)
        Me.Controls.Add(Me.ComboIP)
        Me.Controls.Add(Me.SelectChannel)
        Me.Controls.Add(Me.ComboCh)
        Me.Controls.Add(Me.BandWidth)
        Me.Controls.Add(Me.ComboBW)
        Me.Controls.Add(Me.Connect)
        Me.Controls.Add(Me.DisConnect)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GB)
        Me.Controls.Add(Me.GBLive)
        Me.Controls.Add(Me.PTZGB)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GBNONSHOW)
        Me.Controls.Add(Me.GBRecord)
        Me.Controls.Add(Me.GBVStream)
        Me.Controls.Add(Me.GBEvent)
        Me.Controls.Add(Me.GBArchive)
        Me.Controls.Add(Me.PBGB)
        Me.Controls.Add(Me.GBFileProcess)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses, and assigning a new control to one of
    ''' these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents UserName As System.Windows.Forms.Label
    Friend WithEvents PassWord As System.Windows.Forms.Label
    Friend WithEvents UserText As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ComboCh, like every ComboBox here, gets no items in InitializeComponent. Its Text starts as
    ''' the literal word ComboCh and SelectedIndex stays -1 until items are added and one is chosen,
    ''' so code that reads SelectedIndex must handle -1.
    ''' </summary>
    Friend WithEvents ComboCh As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' PassText starts with the literal word PassText as its Text. The value read from it is that
    ''' placeholder until the user types over it.
    ''' </summary>
    Friend WithEvents PassText As System.Windows.Forms.TextBox
    Friend WithEvents IP As System.Windows.Forms.Label
    Friend WithEvents IPText As System.Windows.Forms.TextBox
    Friend WithEvents Port As System.Windows.Forms.Label
    ''' <summary>
    ''' PortText starts with the text PortText. Converting it before the user edits it fails:
    ''' CInt("PortText") throws InvalidCastException, while CInt("80") gives 80.
    ''' </summary>
    Friend WithEvents PortText As System.Windows.Forms.TextBox
    Friend WithEvents SelectChannel As System.Windows.Forms.Label
    ''' <summary>
    ''' The top block is a grid of 130 by 23 controls with 136-pixel columns and 29-pixel rows,
    ''' starting at (12, 12). Connect sits in column 2, row 3, so its position is 12 + 2·136 = 284
    ''' and 12 + 3·29 = 99.
    ''' </summary>
    Friend WithEvents Connect As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer1 is created with Me.components, so it belongs to that container and not to Controls.
    ''' No Interval or Enabled is set here, so it starts disabled with the default 100 ms interval,
    ''' and its Tick runs on the UI thread.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GetPBTime As System.Windows.Forms.Button
    Friend WithEvents GetLog As System.Windows.Forms.Button
    ''' <summary>
    ''' PictureBox1 covers 640 by 480 pixels from (12, 132), so its bottom edge is 612 and PBGB
    ''' starts 8 pixels lower at 620. To draw into it through GetDC, pass its Handle and release the
    ''' DC with that same handle.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GetConfig As System.Windows.Forms.Button
    Friend WithEvents Audio As System.Windows.Forms.Button
    Friend WithEvents ComboPBT As System.Windows.Forms.ComboBox
    Friend WithEvents DisConnect As System.Windows.Forms.Button
    Friend WithEvents SelectIP As System.Windows.Forms.Label
    Friend WithEvents ComboIP As System.Windows.Forms.ComboBox
    Friend WithEvents PlayBack As System.Windows.Forms.Button
    Friend WithEvents PBStop As System.Windows.Forms.Button
    Friend WithEvents PBPause As System.Windows.Forms.Button
    Friend WithEvents PBFastForawrd As System.Windows.Forms.Button
    Friend WithEvents PBFastRewind As System.Windows.Forms.Button
    Friend WithEvents ComboBW As System.Windows.Forms.ComboBox
    Friend WithEvents BandWidth As System.Windows.Forms.Label
    Friend WithEvents PBStepForward As System.Windows.Forms.Button
    Friend WithEvents PBStepRewind As System.Windows.Forms.Button
    Friend WithEvents GoPreset As System.Windows.Forms.Button
    Friend WithEvents ComboGoPreset As System.Windows.Forms.ComboBox
    Friend WithEvents SetPreset As System.Windows.Forms.Button
    Friend WithEvents ComboSetpreset As System.Windows.Forms.ComboBox
    Friend WithEvents AutoFocus As System.Windows.Forms.Button
    Friend WithEvents FocusNear As System.Windows.Forms.Button
    Friend WithEvents FocusFar As System.Windows.Forms.Button
    Friend WithEvents IRISOpen As System.Windows.Forms.Button
    Friend WithEvents IRISClose As System.Windows.Forms.Button
    Friend WithEvents ZoomIn As System.Windows.Forms.Button
    Friend WithEvents ZoomOut As System.Windows.Forms.Button
    Friend WithEvents PTZUp As System.Windows.Forms.Button
    Friend WithEvents PTZDown As System.Windows.Forms.Button
    Friend WithEvents PTZLeft As System.Windows.Forms.Button
    Friend WithEvents PTZRight As System.Windows.Forms.Button
    Friend WithEvents FPBOpen As System.Windows.Forms.Button
    Friend WithEvents FPBStop As System.Windows.Forms.Button
    ''' <summary>
    ''' OpenFileDialog1 is created but added neither to Controls nor to components. It has no place
    ''' on the form and appears only while ShowDialog runs.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Record As System.Windows.Forms.Button
    Friend WithEvents RecStop As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Reboot As System.Windows.Forms.Button
    Friend WithEvents SelectFPB As System.Windows.Forms.Label
    Friend WithEvents ComboFPB As System.Windows.Forms.ComboBox
    Friend WithEvents DLConfig As System.Windows.Forms.Button
    Friend WithEvents GetVStream As System.Windows.Forms.Button
    Friend WithEvents which_kind_of_stream As System.Windows.Forms.Label
    Friend WithEvents CombGStream As System.Windows.Forms.ComboBox
    Friend WithEvents StreamKPBS As System.Windows.Forms.Label
    Friend WithEvents ComboKPBS As System.Windows.Forms.ComboBox
    Friend WithEvents SetVS As System.Windows.Forms.Button
    Friend WithEvents UpFile As System.Windows.Forms.Button
    Friend WithEvents StartArchive As System.Windows.Forms.Button
    Friend WithEvents StopArc As System.Windows.Forms.Button
    ''' <summary>
    ''' InitializeComponent sets no Minimum, Maximum or Value on TrackBar1, so it starts with the
    ''' TrackBar range 0 to 10 and Value 0. Its width of 674 equals PBGB's 690 less 8 pixels on each
    ''' side.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents frame1 As System.Windows.Forms.Label
    Friend WithEvents frame2 As System.Windows.Forms.Label
    Friend WithEvents FPBAudio As System.Windows.Forms.Button
    Friend WithEvents Snap As System.Windows.Forms.Button
    Friend WithEvents UPConfig As System.Windows.Forms.Button
    Friend WithEvents ConfirmUPCFG As System.Windows.Forms.Button
    Friend WithEvents SelPBTime As System.Windows.Forms.Label
    ''' <summary>
    ''' PBGB holds fifteen controls in three rows at y 20, 49 and 78, with TrackBar1 below them at y
    ''' 107. Its height of 162 leaves room under the 45-pixel track bar.
    ''' </summary>
    Friend WithEvents PBGB As System.Windows.Forms.GroupBox
    Friend WithEvents PTZGB As System.Windows.Forms.GroupBox
    Friend WithEvents SelGoPreset As System.Windows.Forms.Label
    Friend WithEvents SelSetPreset As System.Windows.Forms.Label
    ''' <summary>
    ''' The right-hand group boxes stack at x 714 with a 6-pixel gap. GB ends at 12 + 169 = 181, so
    ''' GBLive starts at 187 and PTZGB at 187 + 140 + 6 = 333; the chain ends with GBArchive at 832.
    ''' Inside each box positions restart at (8, 20), and five columns end at 552 + 130 = 682,
    ''' inside the 690 width.
    ''' </summary>
    Friend WithEvents GB As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' InitializeComponent sets no Visible on GBNONSHOW. Unless other code changes that, it and
    ''' Button1 to Button5 show at (714, 538) like every other box.
    ''' </summary>
    Friend WithEvents GBNONSHOW As System.Windows.Forms.GroupBox
    Friend WithEvents GBVStream As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' GBFileProcess starts at y 788, just under PBGB (620 + 162 + 6). Its 220-pixel height ends at
    ''' 1008, inside the form's 1020-pixel client height.
    ''' </summary>
    Friend WithEvents GBFileProcess As System.Windows.Forms.GroupBox
    Friend WithEvents GBRecord As System.Windows.Forms.GroupBox
    Friend WithEvents GBArchive As System.Windows.Forms.GroupBox
    Friend WithEvents GBLive As System.Windows.Forms.GroupBox
    Friend WithEvents ListMsg As System.Windows.Forms.Button
    Friend WithEvents FPBPause As System.Windows.Forms.Button
    Friend WithEvents FPBResume As System.Windows.Forms.Button
    Friend WithEvents FPBForward As System.Windows.Forms.Button
    Friend WithEvents FPBRewind As System.Windows.Forms.Button
    Friend WithEvents FPBForWAdv As System.Windows.Forms.Button
    Friend WithEvents FPBReWAdv As System.Windows.Forms.Button
    Friend WithEvents SelArcTime As System.Windows.Forms.Label
    Friend WithEvents ComboArc As System.Windows.Forms.ComboBox
    Friend WithEvents GetArcTime As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer2 follows the same rules as Timer1: it belongs to components, starts disabled, has a
    ''' 100 ms default interval and ticks on the UI thread.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents DVRTime As System.Windows.Forms.Label
    Friend WithEvents TBVT As System.Windows.Forms.TextBox
    Friend WithEvents VideoTime As System.Windows.Forms.Label
    Friend WithEvents TBDT As System.Windows.Forms.TextBox
    Friend WithEvents ftime1 As System.Windows.Forms.Label
    Friend WithEvents ftime2 As System.Windows.Forms.Label
    Friend WithEvents SetConfig As System.Windows.Forms.Button
    Friend WithEvents SetNS As System.Windows.Forms.Button
    Friend WithEvents Draw As System.Windows.Forms.Button
    Friend WithEvents MState As System.Windows.Forms.Button
    Friend WithEvents AState As System.Windows.Forms.Button
    Friend WithEvents LState As System.Windows.Forms.Button
    Friend WithEvents FPBMState As System.Windows.Forms.Button
    Friend WithEvents FPBAState As System.Windows.Forms.Button
    Friend WithEvents FPBLState As System.Windows.Forms.Button
    Friend WithEvents health As System.Windows.Forms.Button
    Friend WithEvents GetMotion As System.Windows.Forms.Button
    ''' <summary>
    ''' TrackBar2 also keeps the default 0 to 10 range. Setting Value outside Minimum to Maximum
    ''' throws ArgumentOutOfRangeException, so the range must be set before positions are written.
    ''' </summary>
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents FPBThread As System.Windows.Forms.Button
    Friend WithEvents FPBClose As System.Windows.Forms.Button
    Friend WithEvents SW_VERSION As System.Windows.Forms.Label
    Friend WithEvents HW_VERSION As System.Windows.Forms.Label
    Friend WithEvents SW_VERSION_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents HW_VERSION_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents Alive As System.Windows.Forms.Label
    Friend WithEvents ALIVE_TEXT As System.Windows.Forms.TextBox
    Friend WithEvents GBEvent As System.Windows.Forms.GroupBox
    Friend WithEvents EStartPage As System.Windows.Forms.Button
    Friend WithEvents EPrePage As System.Windows.Forms.Button
    Friend WithEvents ENextPage As System.Windows.Forms.Button
    Friend WithEvents EStart As System.Windows.Forms.Button
    Friend WithEvents EStop As System.Windows.Forms.Button
    Friend WithEvents LBEventTime As System.Windows.Forms.Label
    Friend WithEvents ComboEvent As System.Windows.Forms.ComboBox
    Friend WithEvents Talk As System.Windows.Forms.Button
    Friend WithEvents Percent As System.Windows.Forms.Label
    Friend WithEvents CBPercent As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Timer3 has no settings here either, so it starts disabled, and its Tick handler never runs
    ''' until Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboRsn As System.Windows.Forms.ComboBox
    Friend WithEvents Resolution As System.Windows.Forms.Label
    ''' <summary>
    ''' A member hides names that come in through Imports. Inside this class an unqualified Format
    ''' names this Label, so the string function has to be written as Strings.Format.
    ''' </summary>
    Friend WithEvents Format As System.Windows.Forms.Label
    Friend WithEvents ComboFmt As System.Windows.Forms.ComboBox
    Friend WithEvents RecMode As System.Windows.Forms.Button
    Friend WithEvents GetMaxPPS As System.Windows.Forms.Button
    Friend WithEvents PBTest As System.Windows.Forms.Button
    Friend WithEvents PBTestStop As System.Windows.Forms.Button
    Friend WithEvents TBUT As System.Windows.Forms.TextBox
    Friend WithEvents UTCTime As System.Windows.Forms.Label
    Friend WithEvents GetPosStr As System.Windows.Forms.Button
    Friend WithEvents Full As System.Windows.Forms.Button
    Friend WithEvents LabDDNS As System.Windows.Forms.Label
    Friend WithEvents DDNS As System.Windows.Forms.Button
    Friend WithEvents TDDNS As System.Windows.Forms.TextBox
    Friend WithEvents EZRecord As System.Windows.Forms.Button
    Friend WithEvents SwhDec As System.Windows.Forms.Button
    Friend WithEvents FPBSnap As System.Windows.Forms.Button
    Friend WithEvents FPBVT As System.Windows.Forms.TextBox
    Friend WithEvents FPBVideoTime As System.Windows.Forms.Label
    ''' <summary>
    ''' Button1 to Button5 sit in one row of GBNONSHOW at x 8, 144, 280, 416 and 552. Their captions
    ''' are their field names.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label1 is the caption cell left of PBStatus_Text in PBGB's third row, and Label2 plays the
    ''' same part beside FileSize_Text in GBArchive.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PBStatus_Text As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FileSize_Text As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button


    ''' <summary>
    ''' These are plain public fields with no locking of their own, so reads and writes from several
    ''' threads are not ordered unless the caller arranges it.
    ''' </summary>
    Public ch As Integer
    ''' <summary>
    ''' Until assigned, these Boolean fields are False, the Integer fields 0 and the String fields
    ''' Nothing. For a Nothing string, Len(cUser) returns 0 but cUser.Length throws
    ''' NullReferenceException.
    ''' </summary>
    Public IsCon As Boolean
    Public IsDisCon As Boolean
    Public IsFPBDisCon As Boolean
    Public count As Integer
    Public Nowidx As Integer
    Public FPBNowidx As Integer
    Public RMTPlay As Boolean
    Public FPBPlay As Boolean
    ''' <summary>
    ''' HttpLogin takes the port as an Integer, but DownloadConfigFile, UpgradeFW, UploadConfigFile
    ''' and ConfirmUploadConfig take it as a String. A port held as text must be converted, for
    ''' example CInt("80") = 80, before HttpLogin can use it.
    ''' </summary>
    Public cUser As String
    Public cIP As String
    Public cWord As String
    Public cPort As String
    ''' <summary>
    ''' A SetTimer ID only has to be unique per window. Calling SetTimer again with the same window
    ''' handle and the same ID replaces that timer's interval instead of adding a second timer.
    ''' </summary>
    Private timerID As Integer
    ''' <summary>
    ''' A VB Long is 64 bits, while GetDVRTime, GetVideoTime, GetUTCTime and the playback time calls
    ''' return 32-bit Integers. Storing their results here widens them with no loss, and
    ''' LocalFileGoTime takes a 64-bit Long directly.
    ''' </summary>
    Public ltime As Long
    Public ntime As Long
    ''' <summary>
    ''' totalIdx and fpbIdx are Nothing until ReDim. ReDim without Preserve clears old values, and
    ''' ReDim totalIdx(3) gives four elements, indexes 0 to 3.
    ''' </summary>
    Public totalIdx() As Integer
    Public fpbIdx() As Integer
    Public IsAudio As Boolean
    Public IsFPBAudio As Boolean
    Public lcnt As Integer
    Public IsUpFile As Boolean
    ''' <summary>
    ''' ArrayList holds Object, so every item read back must be cast to its real type, and a wrong
    ''' cast fails only at run time.
    ''' </summary>
    Public PBtimestamp As ArrayList
    ''' <summary>
    ''' Arctimestamp starts as Nothing like the other ArrayList fields, so it must be created with
    ''' New before the first Add.
    ''' </summary>
    Public Arctimestamp As ArrayList
    Public fCount As Integer
    Public fcnt As Integer
    ''' <summary>
    ''' TrackPos is an Integer, the same type as TrackBar.Value. TrackTime is a 64-bit Long, so
    ''' converting it to a track position needs an explicit narrowing that throws OverflowException
    ''' past about 2.1 billion.
    ''' </summary>
    Public TrackPos As Integer
    Public TrackTime As Long
    Public message As String
    ''' <summary>
    ''' ListForm starts as Nothing, so any member access before a Form2 is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Public ListForm As Form2
    Public IsDraw As Boolean
    Public IsPlayEvt As Boolean
    ''' <summary>
    ''' These arrays start as Nothing and need ReDim before any element is assigned.
    ''' </summary>
    Public FPBtrd() As Thread
    Public PBtrd() As Thread
    ''' <summary>
    ''' A Thread object can be started only once; a second Start throws ThreadStateException. Each
    ''' new run needs a new Thread assigned to these fields.
    ''' </summary>
    Public Thread11 As Thread
    Public Thread22 As Thread
    Public Thread33 As Thread
    ''' <summary>
    ''' A thread must exit a read or write lock on the same thread that entered it, and the lock is
    ''' IDisposable.
    ''' </summary>
    Public ReadWriteLock As ReaderWriterLockSlim
    Public pbthd As Boolean
    ''' <summary>
    ''' This structure goes by reference to CreateMutex, so its layout must match the Win32
    ''' SECURITY_ATTRIBUTES the call reads.
    ''' </summary>
    Public sa As SECURITY_ATTRIBUTES
    ''' <summary>
    ''' CreateMutex returns IntPtr.Zero on failure. If a mutex of the given name already exists, it
    ''' returns a handle to that one and ignores bInitialOwner, and GetLastError reports
    ''' ERROR_ALREADY_EXISTS.
    ''' </summary>
    Public PBMutex As IntPtr
    ''' <summary>
    ''' IsTalk is an Integer, unlike the Boolean IsAudio and IsFPBAudio. This matches the Integer
    ''' onoff argument that SetTalk takes.
    ''' </summary>
    Public IsTalk As Integer
    ''' <summary>
    ''' ArrayList is not synchronized. Adding to or removing from DisConIdx or LocalFilelist on two
    ''' threads at once can corrupt it unless each access holds a lock or goes through
    ''' ArrayList.Synchronized.
    ''' </summary>
    Public DisConIdx As ArrayList
    Public LocalFilelist As ArrayList
    Public closeAll As Boolean
    Public IsFull As Boolean
    Public IsDecode As Boolean
    Public addCh As Integer
    Public addStr As String
    Public testch() As Integer
    ''' <summary>
    ''' pbTestTime is kept as text, the same form SendPlayBack takes for its time argument.
    ''' </summary>
    Public pbTestTime As String

    ''' <summary>
    ''' The Alias picks the ANSI export, so the text is converted to the system code page and
    ''' characters outside it are replaced; the output only shows up in an attached debugger or a
    ''' debug viewer.
    ''' </summary>
    Private Declare Sub OutputDebugString Lib "kernel32" Alias "OutputDebugStringA" (ByVal lpOutputString As String)

    '**********************************************************************导入库函数*************************************************************************************

    '**********************************************************************导入库函数*************************************************************************************
    '导入库函数

    '----------动态库函数
    Declare Sub InitClientData Lib "Client.dll" ()
    ''' <summary>
    ''' Declare calls use the platform default calling convention, so Client.dll's exports must use
    ''' it too, and the DLL must have the same bitness as this process or loading fails. It is found
    ''' through the normal DLL search order, with the executable's folder first.
    ''' </summary>
    Declare Function HttpLogin Lib "Client.dll" (ByVal ipName As String, ByVal port As Integer, ByVal username As String, ByVal password As String) As Integer
    ''' <summary>
    ''' The channel goes as a String here, unlike the Integer channel most other calls take, so the
    ''' caller must format it into text first.
    ''' </summary>
    Declare Function LiveConnect Lib "Client.dll" (ByVal index As Integer, ByVal ch As String) As Integer
    ''' <summary>
    ''' GetLiveState takes only the connection index, while GetChannelState also needs a channel and
    ''' fills a structure instead of returning a value.
    ''' </summary>
    Declare Function GetLiveState Lib "Client.dll" (ByVal index As Integer) As Integer
    Declare Function LogOut Lib "Client.dll" (ByVal index As Integer) As Integer
    ''' <summary>
    ''' No buffer length is passed, so ImageBuf must already be large enough for everything the
    ''' library writes. The array is passed as a pointer to its first element.
    ''' </summary>
    Declare Sub GetImage Lib "Client.dll" (ByVal conIdx As Integer, ByVal Ch As Integer, ByVal ImageBuf() As Byte)
    ''' <summary>
    ''' A Boolean in a Declare is marshaled as a 4-byte Win32 BOOL, where 0 is False and any other
    ''' value is True.
    ''' </summary>
    Declare Function SendPlayBack Lib "Client.dll" (ByVal index As Integer, ByVal PBstate As Integer, ByVal time As String, ByVal speed As String, ByVal channel As String, ByVal isStep As Boolean) As Integer
    ''' <summary>
    ''' GetPBStartTime and GetPBEndTime return their times as 32-bit Integers. The Format variants
    ''' put text into a caller's buffer instead.
    ''' </summary>
    Declare Function GetPBStartTime Lib "Client.dll" (ByVal index As Integer) As Integer
    Declare Function GetPBEndTime Lib "Client.dll" (ByVal index As Integer) As Integer
    ''' <summary>
    ''' Text comes back as raw bytes in buf and must be turned into a String by the caller. Pass the
    ''' array's real length as size, because the library receives only a pointer and cannot learn
    ''' the length itself.
    ''' </summary>
    Declare Function GetPBStartTimeFormat Lib "Client.dll" (ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function GetPBEndTimeFormat Lib "Client.dll" (ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    ''' <summary>
    ''' Same buffer rule as the time calls: size must not exceed evtData's length.
    ''' </summary>
    Declare Function GetEventData Lib "Client.dll" (ByVal conIdx As Integer, ByVal type As Integer, ByVal evtData() As SByte, ByVal size As Integer) As Integer
    ''' <summary>
    ''' StartEvent takes two indexes: conIdx names the connection and index is a second, separate
    ''' Integer. StopEvent needs only conIdx.
    ''' </summary>
    Declare Function StartEvent Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer) As Integer
    Declare Function StopEvent Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetEventCh Lib "Client.dll" (ByVal conIdx As Integer, ByVal count As Integer) As Integer
    Declare Function GetEventTime Lib "Client.dll" (ByVal conIdx As Integer, ByVal count As Integer) As Integer
    ''' <summary>
    ''' Every SetDomeControl argument is a plain Integer. Nothing on this side checks type, ch,
    ''' percentage or preVal, so out-of-range values go straight to the library.
    ''' </summary>
    Declare Function SetDomeControl Lib "Client.dll" (ByVal conIdx As Integer, ByVal type As Integer, ByVal ch As Integer, ByVal percentage As Integer, ByVal preVal As Integer) As Integer
    Declare Function SetBandWidth Lib "Client.dll" (ByVal conIdx As Integer, ByVal type As Integer) As Integer
    ''' <summary>
    ''' dw goes as a 4-byte BOOL, and buf has no size argument, so it must be big enough for
    ''' whatever the call writes.
    ''' </summary>
    Declare Function GetConfiguration Lib "Client.dll" (ByVal conIdx As Integer, ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal buf() As SByte, ByVal dw As Boolean) As Integer
    ''' <summary>
    ''' authCmd is converted to ANSI text. Its content and format are what the library parses, and
    ''' SetRecMode passes its command the same way.
    ''' </summary>
    Declare Function SetConfigData Lib "Client.dll" (ByVal conIdx As Integer, ByVal authCmd As String) As Integer
    Declare Function SetMotionDetectMode Lib "Client.dll" (ByVal conIdx As Integer, ByVal mode As Integer, ByVal ch As Integer) As Integer
    Declare Function SetPrivacyMaskMode Lib "Client.dll" (ByVal conIdx As Integer, ByVal mode As Integer, ByVal ch As Integer) As Integer
    ''' <summary>
    ''' moData has no length argument, so it must be sized for the full data of one channel before
    ''' the call.
    ''' </summary>
    Declare Function GetMotionDetectData Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal moData() As SByte) As Integer
    Declare Function GetPrivacyMaskData Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal moData() As SByte) As Integer
    Declare Function SetMotionValue Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal val As String) As Integer
    Declare Function SetPrivacyValue Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal val As String) As Integer
    ''' <summary>
    ''' The scan-line and mask-line getters take only conIdx and no channel. Each returns one
    ''' Integer per call, so the X and Y values come from separate calls.
    ''' </summary>
    Declare Function GetScanLineX Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetScanLineY Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetMaskLineX Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetMaskLineY Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' size should equal buf's length, since nothing else tells the library where the array ends.
    ''' </summary>
    Declare Function GetLogFile Lib "Client.dll" (ByVal conIdx As Integer, ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal authCmd As String, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function GetHealthState Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    ''' <summary>
    ''' FinalRelease takes no connection index, so whatever it releases belongs to the library as a
    ''' whole rather than to one login.
    ''' </summary>
    Declare Function FinalRelease Lib "Client.dll" () As Integer
    Declare Function SetChannel Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As String) As Integer
    ''' <summary>
    ''' GetMaxChannel returns an Integer per connection. Channel arguments elsewhere are typed
    ''' Integer or String, and their range is checked only by the library.
    ''' </summary>
    Declare Function GetMaxChannel Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' The structure is passed by reference and filled in place, so chState's field order and sizes
    ''' must match what the library writes.
    ''' </summary>
    Declare Sub GetChannelState Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByRef chs As chState)
    ''' <summary>
    ''' The Is calls return Integer, not Boolean. Under Option Strict On they must be compared, as
    ''' in GetIsMotion(c, h) &lt;&gt; 0, before use in an If.
    ''' </summary>
    Declare Function GetIsMotion Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetIsLoss Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetIsAlarm Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    ''' <summary>
    ''' The FPB variants have the same signatures as the live ones but are separate exports used for
    ''' the file-playback path.
    ''' </summary>
    Declare Function GetFPBIsMotion Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetFPBIsLoss Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetFPBIsAlarm Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetDVRRec Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetVideoTime Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetFPBVideoTime Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' StartAlertConnect takes the channel as an Integer, while LiveConnect and StartRecord take
    ''' channels as Strings.
    ''' </summary>
    Declare Function StartAlertConnect Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    ''' <summary>
    ''' buf has no size argument here, so it must be large enough for one complete alert entry.
    ''' </summary>
    Declare Function GetAlertInformation Lib "Client.dll" (ByVal conIdx As Integer, ByVal count As Integer, ByVal buf() As SByte) As Integer
    ''' <summary>
    ''' GetAlertInformationCount returns a count for the connection, and ClearAlertInfo takes the
    ''' same single argument.
    ''' </summary>
    Declare Function GetAlertInformationCount Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function ClearAlertInfo Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function StopRecord Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' Channel and both times go as ANSI text, so their format must match what the library parses.
    ''' </summary>
    Declare Function Archive Lib "Client.dll" (ByVal conIdx As Integer, ByVal cchannel As String, ByVal ctime As String, ByVal etime As String, ByVal fname As String) As Integer
    ''' <summary>
    ''' onoff goes as an Integer, not a BOOL, so the library sees exactly the number passed.
    ''' </summary>
    Declare Function Sound Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal onoff As Integer) As Integer
    ''' <summary>
    ''' StartRecord takes a file name and then a channel as ANSI strings, while StopRecord needs
    ''' only the connection index.
    ''' </summary>
    Declare Function StartRecord Lib "Client.dll" (ByVal conIdx As Integer, ByVal fname As String, ByVal ch As String) As Integer
    ''' <summary>
    ''' fileStr is converted to ANSI, so a path with characters outside the code page cannot reach
    ''' the library unchanged.
    ''' </summary>
    Declare Function SetLocalFileName Lib "Client.dll" (ByVal fileStr As String) As Integer
    ''' <summary>
    ''' state is a plain Integer whose values follow the library's own numbering for local playback.
    ''' </summary>
    Declare Function LocalPlayBackState Lib "Client.dll" (ByVal conIdx As Integer, ByVal state As Integer) As Integer
    Declare Function SnapShot Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal name As String) As Integer
    Declare Function FPBSnapShot Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal name As String) As Integer
    ''' <summary>
    ''' Pass buf's true length as size; a larger size lets the call write past the array.
    ''' </summary>
    Declare Function GetSessionID Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function GetCurrentClientConnections Lib "Client.dll" (ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String) As Integer
    Declare Function GetDVRTime Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetUTCTime Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' dc must be a live device context, for example one from GetDC on PictureBox1.Handle. Drawing
    ''' channel ch at (0, 0) with width 640 and height 480 fills that box. The DC must be released
    ''' with ReleaseDC afterwards.
    ''' </summary>
    Declare Sub DrawImage Lib "Client.dll" (ByVal conIdx As Integer, ByVal dc As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal ch As Integer)
    ''' <summary>
    ''' The index picks one entry, and the formatted text lands in buf as bytes.
    ''' </summary>
    Declare Function GetPBTimeFormat Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function GetFPBTimeFormat Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    ''' <summary>
    ''' FPBGetImage follows the same rule as GetImage: no length is passed, so ImageBuf must be big
    ''' enough for all the library writes.
    ''' </summary>
    Declare Sub FPBGetImage Lib "Client.dll" (ByVal conIdx As Integer, ByVal Ch As Integer, ByVal ImageBuf() As Byte)
    Declare Sub FPBDrawImage Lib "Client.dll" (ByVal conIdx As Integer, ByVal dc As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal ch As Integer)
    Declare Function StopArchive Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function ArchiveState Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function LocalFileGoFrame Lib "Client.dll" (ByVal conIdx As Integer, ByVal number As Integer) As Integer
    Declare Function LocalFileInfo Lib "Client.dll" (ByVal conIdx As Integer, ByVal caseidx As Integer) As Integer
    ''' <summary>
    ''' time is a 64-bit Long here, unlike the Integer times the getters return. The export must
    ''' take a 64-bit argument for the values after it to line up.
    ''' </summary>
    Declare Function LocalFileGoTime Lib "Client.dll" (ByVal conIdx As Integer, ByVal time As Long) As Integer
    Declare Function FPBSound Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal onoff As Integer) As Integer
    Declare Function GetFilePlayBackSpeed Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' RebootDevice takes the connection index, while the upgrade and config-upload calls name the
    ''' device by credentials and address.
    ''' </summary>
    Declare Function RebootDevice Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' These calls take the credentials and address again instead of a connection index, so they
    ''' work with the strings passed even when no login index is open.
    ''' </summary>
    Declare Function DownloadConfigFile Lib "Client.dll" (ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal fname As String) As Integer
    ''' <summary>
    ''' Same buffer and size rule as the other SByte calls.
    ''' </summary>
    Declare Function GetLiveVStreamInfo Lib "Client.dll" (ByVal conIdx As Integer, ByVal caseidx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function SetVStream Lib "Client.dll" (ByVal conIdx As Integer, ByVal onoff As Integer, ByVal level As Integer) As Integer
    ''' <summary>
    ''' UpgradeFW names the device by credentials and address, but UpgradeFWStatus takes a
    ''' connection index. Polling progress therefore needs an open index.
    ''' </summary>
    Declare Function UpgradeFW Lib "Client.dll" (ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal fname As String) As Integer
    Declare Function UpgradeFWStatus Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function UploadConfigFile Lib "Client.dll" (ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal fname As String) As Integer
    ''' <summary>
    ''' ConfirmUploadConfig takes no file name; it identifies the device only by credentials and
    ''' address.
    ''' </summary>
    Declare Function ConfirmUploadConfig Lib "Client.dll" (ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String) As Integer
    ''' <summary>
    ''' FPBFramePos and FPBTimePos return Integers that fit TrackBar.Value. Before assignment they
    ''' must lie between the track bar's Minimum and Maximum, which default to 0 and 10.
    ''' </summary>
    Declare Function FPBFramePos Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function FPBTimePos Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetPBListTimeFormat Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer 'add EventList time
    Declare Function GetVersion_HW Lib "Client.dll" (ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer 'add HW Version 2011/10/26
    Declare Function GetVersion_SW Lib "Client.dll" (ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer 'add SW Version 2011/10/26
    Declare Function CheckConnectionActive Lib "Client.dll" (ByVal index As Integer) As Integer 'add alive 2011/11/25
    ''' <summary>
    ''' SetTalk takes onoff and caseidx as Integers, the same on/off convention as Sound and
    ''' FPBSound.
    ''' </summary>
    Declare Function SetTalk Lib "Client.dll" (ByVal conIdx As Integer, ByVal onoff As Integer, ByVal caseidx As Integer) As Integer
    ''' <summary>
    ''' resolution and format go as plain integers, so their values must use the library's own
    ''' numbering.
    ''' </summary>
    Declare Function GetInstantRecMaxPPS Lib "Client.dll" (ByVal conIdx As Integer, ByVal resolution As Integer, ByVal format As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function SetRecMode Lib "Client.dll" (ByVal conIdx As Integer, ByVal authCmd As String) As Integer
    ''' <summary>
    ''' Set_DecodedVideoType applies one type to the connection, while Set_DecodedVideoTypeByChannel
    ''' sets it for a single channel.
    ''' </summary>
    Declare Function Set_DecodedVideoType Lib "Client.dll" (ByVal conIdx As Integer, ByVal type As Integer) As Integer
    Declare Function Set_DecodedVideoTypeByChannel Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal type As Integer) As Integer
    ''' <summary>
    ''' Same buffer and size rule as the other SByte calls.
    ''' </summary>
    Declare Function GetPosString Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function GetDomainName Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function EZRecordOpen Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    ''' <summary>
    ''' color goes as a 64-bit VB Long, so the export's parameter must be 64 bits wide.
    ''' SetFPBFontStyle passes color the same way.
    ''' </summary>
    Declare Sub SetFontStyle Lib "Client.dll" (ByVal conIdx As Integer, ByVal size As Integer, ByVal style As Integer, ByVal color As Long)
    Declare Sub SetFPBFontStyle Lib "Client.dll" (ByVal conIdx As Integer, ByVal size As Integer, ByVal style As Integer, ByVal color As Long)
    ''' <summary>
    ''' draw goes as a 4-byte BOOL, like isStep in SendPlayBack. x and y are positions passed as
    ''' given.
    ''' </summary>
    Declare Sub ShowTimeString Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal draw As Boolean)
    Declare Sub ShowFPBTimeString Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal draw As Boolean)
    Declare Sub ShowCameraTitle Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal draw As Boolean)
    Declare Sub ShowFPBCameraTitle Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal draw As Boolean)
    ''' <summary>
    ''' Same buffer and size rule as the other SByte calls.
    ''' </summary>
    Declare Function GetRelayOutStatus Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    ''' <summary>
    ''' onoff goes as an Integer, and index picks the relay on that connection.
    ''' </summary>
    Declare Function SetRelayOutStatus Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer, ByVal onoff As Integer) As Integer
    Declare Function SetHDDStatus Lib "Client.dll" (ByVal conIdx As Integer, ByVal caseidx As Integer, ByVal HDDidx As Integer, ByVal type As Integer) As Integer
    Declare Function GetHDDFormatStatus Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function SetBackupFileSize Lib "Client.dll" (ByVal conIdx As Integer, ByVal Size As Integer) As Integer
    ''' <summary>
    ''' GetPlaybackStatus returns an Integer status code for the connection.
    ''' </summary>
    Declare Function GetPlaybackStatus Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' Lines is a plain Integer count. ShowFPBPOSString takes the same arguments for the
    ''' file-playback path.
    ''' </summary>
    Declare Function ShowPOSString Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal Lines As Integer) As Integer
    Declare Function ShowFPBPOSString Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal Lines As Integer) As Integer
    ''' <summary>
    ''' This call takes height before width, the reverse of DrawImage's width, height order. Asking
    ''' for 640 by 480 means passing 480 and then 640.
    ''' </summary>
    Declare Function SetSnapShotHeightWidth Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal height As Integer, ByVal width As Integer) As Integer

    'Win32 API functions
    <DllImport("user32", EntryPoint:="SetTimer")>
    Public Shared Function SetTimer(ByVal hWnd As IntPtr, ByVal nIDEvent As Integer, ByVal uElapse As Integer, ByVal lpTimerFunc As Integer) As Integer
    End Function
    ''' <summary>
    ''' A timer ends only when KillTimer gets the same window handle and ID that SetTimer used. With
    ''' a zero lpTimerFunc, Windows posts WM_TIMER to that window instead of calling a function.
    ''' </summary>
    <DllImport("user32", EntryPoint:="KillTimer")>
    Public Shared Function KillTimer(ByVal hWnd As IntPtr, ByVal nIDEvent As Integer) As Integer
    End Function
    ''' <summary>
    ''' Every DC from GetDC must go back through ReleaseDC with the same window handle, because the
    ''' number of common DCs is limited and unreleased ones are not reclaimed until the window is
    ''' destroyed.
    ''' </summary>
    <DllImport("user32", EntryPoint:="GetDC")>
    Public Shared Function GetDC(ByVal hWnd As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' The Boolean result is marshaled from a 4-byte BOOL. ReleaseDC returns False when the DC was
    ''' not released, such as when hWnd differs from the one given to GetDC.
    ''' </summary>
    <DllImport("user32", EntryPoint:="ReleaseDC")>
    Public Shared Function ReleaseDC(ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Boolean
    End Function

    '*********************************************************************图片渲染用到的库函数****************************************************************************
    <DllImport("gdi32", EntryPoint:="BitBlt")>
    Public Shared Function BitBlt(ByVal hdcdest As IntPtr, ByVal xdest As Integer, ByVal ydest As Integer, ByVal nwidth As Integer, ByVal nheight As Integer, ByVal hdcsrc As IntPtr, ByVal xsrc As Integer, ByVal ysrc As Integer, ByVal dwrop As Integer) As Integer
    End Function
    ''' <summary>
    ''' CreateBitmap returns an HBITMAP that must be freed with DeleteObject. With lpbits set to
    ''' IntPtr.Zero, the pixels start undefined.
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="CreateBitmap")>
    Public Shared Function CreateBitmap(ByVal nwidth As Integer, ByVal nheight As Integer, ByVal nplanes As Integer, ByVal nbitcount As Integer, ByVal lpbits As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' crcolor is a COLORREF laid out as 0x00BBGGRR, so orange (255, 128, 0) is &amp;H0080FF, which
    ''' is 33023. The return is the previous color, or CLR_INVALID on failure.
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="SetBkColor")>
    Public Shared Function SetBkColor(ByVal hdc As IntPtr, ByVal crcolor As Integer) As Integer
    End Function
    ''' <summary>
    ''' SelectObject returns the object it replaced. That object should be selected back before the
    ''' DC or the new object is deleted, and a bitmap can be selected into only one memory DC at a
    ''' time.
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="SelectObject")>
    Public Shared Function SelectObject(ByVal hdc As IntPtr, ByVal hobject As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' Pass the window's DC here, not a fresh memory DC. A new memory DC holds a 1 by 1 monochrome
    ''' bitmap, so a bitmap made compatible with it would be monochrome.
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="CreateCompatibleBitmap")>
    Public Shared Function CreateCompatibleBitmap(ByVal hdc As IntPtr, ByVal nwidth As Integer, ByVal nheight As Integer) As IntPtr
    End Function
    ''' <summary>
    ''' A DC from CreateCompatibleDC is freed with DeleteDC, never ReleaseDC, which is only for DCs
    ''' from GetDC.
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="CreateCompatibleDC")>
    Public Shared Function CreateCompatibleDC(ByVal hdc As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' DeleteDC returns 0 on failure. Objects still selected into the DC are not freed by it and
    ''' need their own DeleteObject.
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="DeleteDC")>
    Public Shared Function DeleteDC(ByVal hdc As IntPtr) As Integer
    End Function
    ''' <summary>
    ''' DeleteObject fails while the object is still selected into a DC. Select the previous object
    ''' back first, then delete.
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="DeleteObject")>
    Public Shared Function DeleteObject(ByVal hobject As IntPtr) As Integer
    End Function
    ''' <summary>
    ''' A member of the class hides a name from Imports, so an unqualified Sleep in this class calls
    ''' this kernel32 version, not Thread.Sleep. It blocks the calling thread, and on the UI thread
    ''' that stops painting and input for the whole wait.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="Sleep")>
    Public Shared Sub Sleep(ByVal dwMilliseconds As Integer)
    End Sub

    ''' <summary>
    ''' With no CharSet given, DllImport uses ANSI, so the runtime binds this to CreateMutexA and
    ''' converts lpName to ANSI. A non-empty name makes the mutex visible to other processes in the
    ''' same session.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="CreateMutex")>
    Public Shared Function CreateMutex(ByRef lpMutexAttributes As SECURITY_ATTRIBUTES, ByVal bInitialOwner As Integer, ByVal lpName As String) As IntPtr
    End Function
    ''' <summary>
    ''' Closing the handle does not release ownership; release first, then close, once no thread
    ''' will wait on it again.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="CloseHandle")>
    Public Shared Function CloseHandle(ByVal hObject As IntPtr) As Integer
    End Function
    ''' <summary>
    ''' A mutex acquired here is owned by the calling thread. A return of 0 means it was acquired,
    ''' and 0x80 means the previous owner thread ended without releasing it, but the caller now owns
    ''' it anyway.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="WaitForSingleObject")>
    Public Shared Function WaitForSingleObject(ByVal hHandle As IntPtr, ByVal dwMilliseconds As Integer) As Integer
    End Function
    ''' <summary>
    ''' Only the thread that owns the mutex can release it; on any other thread the call returns
    ''' False and the mutex stays held. Each successful wait needs one release.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="ReleaseMutex")>
    Public Shared Function ReleaseMutex(ByVal hHandle As IntPtr) As Boolean
    End Function

End Class
