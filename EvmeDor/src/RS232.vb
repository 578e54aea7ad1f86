Imports System.IO.Ports

''' <summary>
''' A serial port opened by number (port n is "COM" & n). Read takes bytes into InputStream and
''' throws a TimeoutException when nothing arrives within 5 seconds.
''' </summary>
Public Class RS232

    ''' <summary>
    ''' Wraps a SerialPort addressed by number: Open builds "COM" &amp; n, raises DTR and RTS once
    ''' the port is open, and Close lowers them before closing. The enums carry the System.IO.Ports
    ''' values, so CType passes them straight to the port.
    ''' </summary>
    Public Enum DataParity
        Parity_None = Parity.None
    End Enum

    Public Enum DataStopBit
        StopBit_1 = StopBits.One
    End Enum

    Private ComPort As SerialPort
    Private InBuffer() As Byte = {}

    Public ReadOnly Property InputStream() As Byte()
        Get
            Return InBuffer
        End Get
    End Property

    Public Sub Open(ByVal port As Integer, ByVal baud As Integer, ByVal dataBits As Integer, ByVal parity As DataParity, ByVal stopBit As DataStopBit, ByVal bufferSize As Integer)
        ComPort = New SerialPort("COM" & port, baud, CType(parity, IO.Ports.Parity), dataBits, CType(stopBit, StopBits))
        ComPort.ReadBufferSize = bufferSize
        ComPort.ReadTimeout = 5000
        ComPort.Open()
        ComPort.DtrEnable = True
        ComPort.RtsEnable = True
    End Sub

    Public Sub Close()
        If ComPort IsNot Nothing AndAlso ComPort.IsOpen Then
            ComPort.DtrEnable = False
            ComPort.RtsEnable = False
            ComPort.Close()
        End If
    End Sub

    Public Sub Write(ByVal data As String)
        ComPort.Write(data)
    End Sub

    ''' <summary>
    ''' SerialPort.Read waits for at least one byte and may return fewer than n, so InBuffer is cut
    ''' to the count read. Example: Read(10) with 4 bytes waiting returns 4 and a 4-byte
    ''' InputStream.
    ''' </summary>
    Public Function Read(ByVal n As Integer) As Integer
        ReDim InBuffer(n - 1)
        Read = ComPort.Read(InBuffer, 0, n)
        ReDim Preserve InBuffer(Read - 1)
    End Function

    Public Sub ClearInputBuffer()
        ComPort.DiscardInBuffer()
    End Sub

End Class
