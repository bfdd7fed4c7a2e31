''' <summary>
''' The Win32 SECURITY_ATTRIBUTES layout that CreateMutex reads.
''' </summary>
Public Structure SECURITY_ATTRIBUTES
    Public nLength As Integer
    Public lpSecurityDescriptor As IntPtr
    Public bInheritHandle As Integer
End Structure

''' <summary>
''' Filled by Client.dll's GetChannelState.
''' </summary>
Public Structure chState
    Public state As Integer
End Structure
