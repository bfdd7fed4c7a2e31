Imports System.Math
Imports System.Runtime.InteropServices
Imports System.Threading.Thread
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses, and assigning a new control to one of
    ''' these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents UserName As System.Windows.Forms.Label
    Friend WithEvents PassWord As System.Windows.Forms.Label
    Friend WithEvents UserText As System.Windows.Forms.TextBox
    Friend WithEvents ComboCh As System.Windows.Forms.ComboBox
    Friend WithEvents PassText As System.Windows.Forms.TextBox
    Friend WithEvents IP As System.Windows.Forms.Label
    Friend WithEvents IPText As System.Windows.Forms.TextBox
    Friend WithEvents Port As System.Windows.Forms.Label
    Friend WithEvents PortText As System.Windows.Forms.TextBox
    Friend WithEvents SelectChannel As System.Windows.Forms.Label
    Friend WithEvents Connect As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GetPBTime As System.Windows.Forms.Button
    Friend WithEvents GetLog As System.Windows.Forms.Button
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
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents frame1 As System.Windows.Forms.Label
    Friend WithEvents frame2 As System.Windows.Forms.Label
    Friend WithEvents FPBAudio As System.Windows.Forms.Button
    Friend WithEvents Snap As System.Windows.Forms.Button
    Friend WithEvents UPConfig As System.Windows.Forms.Button
    Friend WithEvents ConfirmUPCFG As System.Windows.Forms.Button
    Friend WithEvents SelPBTime As System.Windows.Forms.Label
    Friend WithEvents PBGB As System.Windows.Forms.GroupBox
    Friend WithEvents PTZGB As System.Windows.Forms.GroupBox
    Friend WithEvents SelGoPreset As System.Windows.Forms.Label
    Friend WithEvents SelSetPreset As System.Windows.Forms.Label
    Friend WithEvents GB As System.Windows.Forms.GroupBox
    Friend WithEvents GBNONSHOW As System.Windows.Forms.GroupBox
    Friend WithEvents GBVStream As System.Windows.Forms.GroupBox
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
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboRsn As System.Windows.Forms.ComboBox
    Friend WithEvents Resolution As System.Windows.Forms.Label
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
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
    Public IsCon As Boolean
    Public IsDisCon As Boolean
    Public IsFPBDisCon As Boolean
    Public count As Integer
    Public Nowidx As Integer
    Public FPBNowidx As Integer
    Public RMTPlay As Boolean
    Public FPBPlay As Boolean
    Public cUser As String
    Public cIP As String
    Public cWord As String
    Public cPort As String
    Private timerID As Integer
    Public ltime As Long
    Public ntime As Long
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
    Public Arctimestamp As ArrayList
    Public fCount As Integer
    Public fcnt As Integer
    Public TrackPos As Integer
    Public TrackTime As Long
    Public message As String
    Public ListForm As Form2
    Public IsDraw As Boolean
    Public IsPlayEvt As Boolean
    ''' <summary>
    ''' These arrays start as Nothing and need ReDim before any element is assigned.
    ''' </summary>
    Public FPBtrd() As Thread
    Public PBtrd() As Thread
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
    Public PBMutex As Long
    Public IsTalk As Integer
    Public DisConIdx As ArrayList
    Public LocalFilelist As ArrayList
    Public closeAll As Boolean
    Public IsFull As Boolean
    Public IsDecode As Boolean
    Public addCh As Integer
    Public addStr As String
    Public testch() As Integer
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
    Declare Function StartEvent Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer) As Integer
    Declare Function StopEvent Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetEventCh Lib "Client.dll" (ByVal conIdx As Integer, ByVal count As Integer) As Integer
    Declare Function GetEventTime Lib "Client.dll" (ByVal conIdx As Integer, ByVal count As Integer) As Integer
    Declare Function SetDomeControl Lib "Client.dll" (ByVal conIdx As Integer, ByVal type As Integer, ByVal ch As Integer, ByVal percentage As Integer, ByVal preVal As Integer) As Integer
    Declare Function SetBandWidth Lib "Client.dll" (ByVal conIdx As Integer, ByVal type As Integer) As Integer
    ''' <summary>
    ''' dw goes as a 4-byte BOOL, and buf has no size argument, so it must be big enough for
    ''' whatever the call writes.
    ''' </summary>
    Declare Function GetConfiguration Lib "Client.dll" (ByVal conIdx As Integer, ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal buf() As SByte, ByVal dw As Boolean) As Integer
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
    Declare Function GetScanLineX Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetScanLineY Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetMaskLineX Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetMaskLineY Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' size should equal buf's length, since nothing else tells the library where the array ends.
    ''' </summary>
    Declare Function GetLogFile Lib "Client.dll" (ByVal conIdx As Integer, ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal authCmd As String, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function GetHealthState Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function FinalRelease Lib "Client.dll" () As Integer
    Declare Function SetChannel Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As String) As Integer
    Declare Function GetMaxChannel Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' The structure is passed by reference and filled in place, so chState's field order and sizes
    ''' must match what the library writes.
    ''' </summary>
    Declare Sub GetChannelState Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByRef chs As chState)
    Declare Function GetIsMotion Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetIsLoss Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetIsAlarm Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetFPBIsMotion Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetFPBIsLoss Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetFPBIsAlarm Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    Declare Function GetDVRRec Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetVideoTime Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetFPBVideoTime Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function StartAlertConnect Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer) As Integer
    ''' <summary>
    ''' buf has no size argument here, so it must be large enough for one complete alert entry.
    ''' </summary>
    Declare Function GetAlertInformation Lib "Client.dll" (ByVal conIdx As Integer, ByVal count As Integer, ByVal buf() As SByte) As Integer
    Declare Function GetAlertInformationCount Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function ClearAlertInfo Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function StopRecord Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    ''' <summary>
    ''' Channel and both times go as ANSI text, so their format must match what the library parses.
    ''' </summary>
    Declare Function Archive Lib "Client.dll" (ByVal conIdx As Integer, ByVal cchannel As String, ByVal ctime As String, ByVal etime As String, ByVal fname As String) As Integer
    Declare Function Sound Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal onoff As Integer) As Integer
    Declare Function StartRecord Lib "Client.dll" (ByVal conIdx As Integer, ByVal fname As String, ByVal ch As String) As Integer
    ''' <summary>
    ''' fileStr is converted to ANSI, so a path with characters outside the code page cannot reach
    ''' the library unchanged.
    ''' </summary>
    Declare Function SetLocalFileName Lib "Client.dll" (ByVal fileStr As String) As Integer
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
    Declare Sub DrawImage Lib "Client.dll" (ByVal conIdx As Integer, ByVal dc As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal ch As Integer)
    ''' <summary>
    ''' The index picks one entry, and the formatted text lands in buf as bytes.
    ''' </summary>
    Declare Function GetPBTimeFormat Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function GetFPBTimeFormat Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Sub FPBGetImage Lib "Client.dll" (ByVal conIdx As Integer, ByVal Ch As Integer, ByVal ImageBuf() As Byte)
    Declare Sub FPBDrawImage Lib "Client.dll" (ByVal conIdx As Integer, ByVal dc As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal ch As Integer)
    Declare Function StopArchive Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function ArchiveState Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function LocalFileGoFrame Lib "Client.dll" (ByVal conIdx As Integer, ByVal number As Integer) As Integer
    Declare Function LocalFileInfo Lib "Client.dll" (ByVal conIdx As Integer, ByVal caseidx As Integer) As Integer
    Declare Function LocalFileGoTime Lib "Client.dll" (ByVal conIdx As Integer, ByVal time As Long) As Integer
    Declare Function FPBSound Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal onoff As Integer) As Integer
    Declare Function GetFilePlayBackSpeed Lib "Client.dll" (ByVal conIdx As Integer) As Integer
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
    Declare Function UpgradeFW Lib "Client.dll" (ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal fname As String) As Integer
    Declare Function UpgradeFWStatus Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function UploadConfigFile Lib "Client.dll" (ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String, ByVal fname As String) As Integer
    Declare Function ConfirmUploadConfig Lib "Client.dll" (ByVal un As String, ByVal pw As String, ByVal ip As String, ByVal port As String) As Integer
    Declare Function FPBFramePos Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function FPBTimePos Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function GetPBListTimeFormat Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer 'add EventList time
    Declare Function GetVersion_HW Lib "Client.dll" (ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer 'add HW Version 2011/10/26
    Declare Function GetVersion_SW Lib "Client.dll" (ByVal index As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer 'add SW Version 2011/10/26
    Declare Function CheckConnectionActive Lib "Client.dll" (ByVal index As Integer) As Integer 'add alive 2011/11/25
    Declare Function SetTalk Lib "Client.dll" (ByVal conIdx As Integer, ByVal onoff As Integer, ByVal caseidx As Integer) As Integer
    ''' <summary>
    ''' resolution and format go as plain integers, so their values must use the library's own
    ''' numbering.
    ''' </summary>
    Declare Function GetInstantRecMaxPPS Lib "Client.dll" (ByVal conIdx As Integer, ByVal resolution As Integer, ByVal format As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function SetRecMode Lib "Client.dll" (ByVal conIdx As Integer, ByVal authCmd As String) As Integer
    Declare Function Set_DecodedVideoType Lib "Client.dll" (ByVal conIdx As Integer, ByVal type As Integer) As Integer
    Declare Function Set_DecodedVideoTypeByChannel Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal type As Integer) As Integer
    ''' <summary>
    ''' Same buffer and size rule as the other SByte calls.
    ''' </summary>
    Declare Function GetPosString Lib "Client.dll" (ByVal conIdx As Integer, ByVal ch As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function GetDomainName Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function EZRecordOpen Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Sub SetFontStyle Lib "Client.dll" (ByVal conIdx As Integer, ByVal size As Integer, ByVal style As Integer, ByVal color As Long)
    Declare Sub SetFPBFontStyle Lib "Client.dll" (ByVal conIdx As Integer, ByVal size As Integer, ByVal style As Integer, ByVal color As Long)
    Declare Sub ShowTimeString Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal draw As Boolean)
    Declare Sub ShowFPBTimeString Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal draw As Boolean)
    Declare Sub ShowCameraTitle Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal draw As Boolean)
    Declare Sub ShowFPBCameraTitle Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal draw As Boolean)
    ''' <summary>
    ''' Same buffer and size rule as the other SByte calls.
    ''' </summary>
    Declare Function GetRelayOutStatus Lib "Client.dll" (ByVal conIdx As Integer, ByVal buf() As SByte, ByVal size As Integer) As Integer
    Declare Function SetRelayOutStatus Lib "Client.dll" (ByVal conIdx As Integer, ByVal index As Integer, ByVal onoff As Integer) As Integer
    Declare Function SetHDDStatus Lib "Client.dll" (ByVal conIdx As Integer, ByVal caseidx As Integer, ByVal HDDidx As Integer, ByVal type As Integer) As Integer
    Declare Function GetHDDFormatStatus Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function SetBackupFileSize Lib "Client.dll" (ByVal conIdx As Integer, ByVal Size As Integer) As Integer
    Declare Function GetPlaybackStatus Lib "Client.dll" (ByVal conIdx As Integer) As Integer
    Declare Function ShowPOSString Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal Lines As Integer) As Integer
    Declare Function ShowFPBPOSString Lib "Client.dll" (ByVal conIdx As Integer, ByVal x As Integer, ByVal y As Integer, ByVal Lines As Integer) As Integer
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
    <DllImport("user32", EntryPoint:="ReleaseDC")>
    Public Shared Function ReleaseDC(ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Boolean
    End Function

    '*********************************************************************图片渲染用到的库函数****************************************************************************
    <DllImport("gdi32", EntryPoint:="BitBlt")>
    Public Shared Function BitBlt(ByVal hdcdest As Long, ByVal xdest As Long, ByVal ydest As Long, ByVal nwidth As Long, ByVal nheight As Long, ByVal hdcsrc As Long, ByVal xsrc As Long, ByVal ysrc As Long, ByVal dwrop As Long) As Long
    End Function
    <DllImport("gdi32", EntryPoint:="CreateBitmap")>
    Public Shared Function CreateBitmap(ByVal nwidth As Long, ByVal nheight As Long, ByVal nplanes As Long, ByVal nbitcount As Long, ByVal lpbits As Long) As Long
    End Function
    <DllImport("gdi32", EntryPoint:="SetBkColor")>
    Public Shared Function SetBkColor(ByVal hdc As Long, ByVal crcolor As Long) As Long
    End Function
    <DllImport("gdi32", EntryPoint:="SelectObject")>
    Public Shared Function SelectObject(ByVal hdc As Long, ByVal hobject As Long) As Long
    End Function
    <DllImport("gdi32", EntryPoint:="CreateCompatibleBitmap")>
    Public Shared Function CreateCompatibleBitmap(ByVal hdc As Long, ByVal nwidth As Long, ByVal nheight As Long) As Long
    End Function
    <DllImport("gdi32", EntryPoint:="CreateCompatibleDC")>
    Public Shared Function CreateCompatibleDC(ByVal hdc As Long) As Long
    End Function
    <DllImport("gdi32", EntryPoint:="DeleteDC")>
    Public Shared Function DeleteDC(ByVal hdc As Long) As Long
    End Function
    <DllImport("gdi32", EntryPoint:="DeleteObject")>
    Public Shared Function DeleteObject(ByVal hobject As Long) As Long
    End Function
    ''' <summary>
    ''' A member of the class hides a name from Imports, so an unqualified Sleep in this class calls
    ''' this kernel32 version, not Thread.Sleep. It blocks the calling thread, and on the UI thread
    ''' that stops painting and input for the whole wait.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="Sleep")>
    Public Shared Sub Sleep(ByVal dwMilliseconds As Long)
    End Sub

    ''' <summary>
    ''' With no CharSet given, DllImport uses ANSI, so the runtime binds this to CreateMutexA and
    ''' converts lpName to ANSI. A non-empty name makes the mutex visible to other processes in the
    ''' same session.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="CreateMutex")>
    Public Shared Function CreateMutex(ByRef lpMutexAttributes As SECURITY_ATTRIBUTES, ByVal bInitialOwner As Integer, ByVal lpName As String) As Long
    End Function
    ''' <summary>
    ''' Closing the handle does not release ownership; release first, then close, once no thread
    ''' will wait on it again.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="CloseHandle")>
    Public Shared Function CloseHandle(ByVal hObject As Long) As Long
    End Function
    ''' <summary>
    ''' A mutex acquired here is owned by the calling thread. A return of 0 means it was acquired,
    ''' and 0x80 means the previous owner thread ended without releasing it, but the caller now owns
    ''' it anyway.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="WaitForSingleObject")>
    Public Shared Function WaitForSingleObject(ByVal hHandle As Long, ByVal dwMilliseconds As Long) As Long
    End Function
    ''' <summary>
    ''' Only the thread that owns the mutex can release it; on any other thread the call returns
    ''' False and the mutex stays held. Each successful wait needs one release.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="ReleaseMutex")>
    Public Shared Function ReleaseMutex(ByVal hHandle As Long) As Boolean
    End Function

End Class
