' Stand-in for the PACNET device library, which no registry serves. It holds only the members
' that Form1 calls. No module is driven: a write that a real module would take is printed as
' one line on standard output; one that a real module would refuse sets the last error.

''' <summary>The serial port to the remote modules.</summary>
Public Class UART
    Private Shared lastHandle As Integer

    ''' <summary>Opens the port ("" is the default port) and gives a new non-zero handle.</summary>
    Public Shared Function Open(ByVal connectionString As String) As IntPtr
        Return New IntPtr(Threading.Interlocked.Increment(lastHandle))
    End Function

    ''' <summary>Closes the port. The stand-in holds no port, so nothing is released.</summary>
    Public Shared Sub Close(ByVal hPort As IntPtr)
    End Sub
End Class

''' <summary>The digital outputs of a module: handle 0 is the local bus, any other a serial port.</summary>
Public Class PAC_IO
    Public Shared Function WriteDO(ByVal hPort As IntPtr, ByVal slot As Integer, ByVal totalChannel As Integer, ByVal value As UInt32) As Boolean
        Return Write("WriteDO", hPort, slot, totalChannel, value)
    End Function

    Public Shared Function WriteDO_MF(ByVal hPort As IntPtr, ByVal slot As Integer, ByVal totalChannel As Integer, ByVal value As UInt32) As Boolean
        Return Write("WriteDO_MF", hPort, slot, totalChannel, value)
    End Function

    Private Shared Function Write(ByVal name As String, ByVal hPort As IntPtr, ByVal slot As Integer, ByVal totalChannel As Integer, ByVal value As UInt32) As Boolean
        If slot < 0 OrElse slot > 7 Then
            ErrHandling.lastError = ErrCode.SlotOutOfRange
            Return False
        End If
        If totalChannel < 1 OrElse totalChannel > 32 Then
            ErrHandling.lastError = ErrCode.ChannelCountOutOfRange
            Return False
        End If
        ' A module has no outputs above its channel count, so those bits are dropped.
        If totalChannel < 32 Then value = value And ((1UI << totalChannel) - 1UI)
        Dim where As String = If(hPort = IntPtr.Zero, "local bus", "serial port")
        Console.WriteLine("{0} {1} slot {2}, {3} channels, outputs on 0x{4:X}", name, where, slot, totalChannel, value)
        Return True
    End Function
End Class

Public Class ErrHandling
    Friend Shared lastError As UInt32

    ''' <summary>The code of the last write that a module refused.</summary>
    Public Shared Function GetLastError() As UInt32
        Return lastError
    End Function
End Class

Public Enum ErrCode As UInt32
    SlotOutOfRange = &H10001
    ChannelCountOutOfRange = &H10002
End Enum
