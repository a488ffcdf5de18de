' Stand-in for the PCAN-Basic API (namespace Peak.Can.Basic), which drives a PCAN-USB adapter.
' There is no adapter here, so this stand-in plays a bus from a text file:
' - PCAN_RX names the frames that the adapter receives, one a line in hex: the ID, then up to 8
'   data bytes, e.g. "700 03 E8 03 E8 00 00 00 00". A blank line ends a read burst: Read gives the
'   burst's frames, then reports the queue empty once, then goes on to the next burst.
' - PCAN_TX, when set, names a file to which each written frame is appended in the same format.
' Without a readable PCAN_RX the adapter is absent, as on a PC with none plugged in.
Imports System.IO
Imports System.Text

Namespace Peak.Can.Basic

    Public Enum TPCANStatus As UInteger
        PCAN_ERROR_OK = 0
        PCAN_ERROR_QRCVEMPTY = 1
        PCAN_ERROR_NODRIVER = 2
        PCAN_ERROR_INITIALIZE = 3
        PCAN_ERROR_CAUTION = 4
    End Enum

    Public Enum TPCANMessageType As Byte
        PCAN_MESSAGE_STANDARD = 0
    End Enum

    Public Structure TPCANMsg
        Public ID As UInteger
        Public MSGTYPE As TPCANMessageType
        Public LEN As Byte
        Public DATA As Byte()
    End Structure

    Public Structure TPCANTimestamp
        Public millis As UInteger
    End Structure

    Public NotInheritable Class PCANBasic

        ' The frames still to be read; Nothing stands for the end of a burst.
        Private Shared ReadOnly Queue As New Queue(Of TPCANMsg?)
        Private Shared Initialized As Boolean

        Private Sub New()
        End Sub

        Public Shared Function Initialize(Channel As UShort, Btr0Btr1 As UShort, HwType As Byte, IOPort As UInteger, Interrupt As UShort) As TPCANStatus
            Dim path = Environment.GetEnvironmentVariable("PCAN_RX")
            If String.IsNullOrEmpty(path) OrElse Not File.Exists(path) Then Return TPCANStatus.PCAN_ERROR_NODRIVER
            SyncLock Queue
                Queue.Clear()
                For Each line In File.ReadAllLines(path)
                    If line.Trim() = "" Then
                        Queue.Enqueue(Nothing)
                    Else
                        Dim parts = line.Trim().Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                        Dim msg As New TPCANMsg With {.ID = Convert.ToUInt32(parts(0), 16), .MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD,
                                                      .LEN = CByte(parts.Length - 1), .DATA = New Byte(7) {}}
                        For i = 1 To parts.Length - 1
                            msg.DATA(i - 1) = Convert.ToByte(parts(i), 16)
                        Next
                        Queue.Enqueue(msg)
                    End If
                Next
                Initialized = True
            End SyncLock
            Return TPCANStatus.PCAN_ERROR_OK
        End Function

        Public Shared Function GetStatus(Channel As UShort) As TPCANStatus
            Return If(Initialized, TPCANStatus.PCAN_ERROR_OK, TPCANStatus.PCAN_ERROR_INITIALIZE)
        End Function

        Public Shared Function Read(Channel As UShort, ByRef MessageBuffer As TPCANMsg, ByRef TimestampBuffer As TPCANTimestamp) As TPCANStatus
            SyncLock Queue
                If Not Initialized Then Return TPCANStatus.PCAN_ERROR_INITIALIZE
                If Queue.Count = 0 Then Return TPCANStatus.PCAN_ERROR_QRCVEMPTY
                Dim msg = Queue.Dequeue()
                If Not msg.HasValue Then Return TPCANStatus.PCAN_ERROR_QRCVEMPTY
                MessageBuffer = msg.Value
                MessageBuffer.DATA = CType(msg.Value.DATA.Clone(), Byte())
                TimestampBuffer = New TPCANTimestamp With {.millis = CUInt(Environment.TickCount And Integer.MaxValue)}
            End SyncLock
            Return TPCANStatus.PCAN_ERROR_OK
        End Function

        Public Shared Function Write(Channel As UShort, ByRef MessageBuffer As TPCANMsg) As TPCANStatus
            If Not Initialized Then Return TPCANStatus.PCAN_ERROR_INITIALIZE
            Dim path = Environment.GetEnvironmentVariable("PCAN_TX")
            If Not String.IsNullOrEmpty(path) Then
                Dim line As New StringBuilder(MessageBuffer.ID.ToString("X3"))
                For i = 0 To Math.Min(CInt(MessageBuffer.LEN), 8) - 1
                    line.Append(" " & MessageBuffer.DATA(i).ToString("X2"))
                Next
                File.AppendAllText(path, line.ToString() & Environment.NewLine)
            End If
            Return TPCANStatus.PCAN_ERROR_OK
        End Function

        Public Shared Function Uninitialize(Channel As UShort) As TPCANStatus
            SyncLock Queue
                Queue.Clear()
                Initialized = False
            End SyncLock
            Return TPCANStatus.PCAN_ERROR_OK
        End Function

        Public Shared Function GetErrorText(anError As TPCANStatus, Language As UShort, StringBuffer As StringBuilder) As TPCANStatus
            StringBuffer.Clear()
            StringBuffer.Append(anError.ToString())
            Return TPCANStatus.PCAN_ERROR_OK
        End Function

    End Class

End Namespace
