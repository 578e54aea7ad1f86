' Stands in for the MSComm ActiveX control (AxInterop.MSCommLib, the interop of MSCOMM32.OCX), whose AxHost cannot
' be shown under Mono. It hands the port on to System.IO.Ports.SerialPort; port n is the one named "COM" & n.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Windows.Forms

Namespace AxMSCommLib

    Public Class AxMSComm
        Inherits Control
        Implements ISupportInitialize

        ' Text goes to and from bytes in the ANSI code page, as with MSComm; so VB's Chr(n) of the callers goes out
        ' as byte n, and byte n comes back as Chr(n).
        Private ReadOnly port As New SerialPort With {.Encoding = System.Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)}
        Private settingsText As String = "9600,N,8,1"

        Public Sub New()
            Visible = False ' invisible at run time, like the real control
        End Sub

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property CommPort As Short = 1

        ''' <summary>Characters one read of Input takes; 0 means all that are buffered.</summary>
        Public Property InputLen As Short

        Public Property PortOpen As Boolean
            Get
                Return port.IsOpen
            End Get
            Set(value As Boolean)
                If value Then
                    port.PortName = "COM" & CommPort
                    port.Open()
                Else
                    port.Close()
                End If
            End Set
        End Property

        ''' <summary>"baud,parity,data,stop", e.g. "38400,N,8,1".</summary>
        Public Property Settings As String
            Get
                Return settingsText
            End Get
            Set(value As String)
                Dim p = value.Split(","c)
                port.BaudRate = CInt(p(0))
                port.Parity = CType("NOEMS".IndexOf(p(1).ToUpper()), Parity)
                port.DataBits = CInt(p(2))
                port.StopBits = If(p(3) = "1.5", StopBits.OnePointFive, CType(CInt(p(3)), StopBits))
                settingsText = value
            End Set
        End Property

        Public WriteOnly Property Output As Object
            Set(value As Object)
                port.Write(CStr(value))
            End Set
        End Property

        Public ReadOnly Property Input As Object
            Get
                ' MSComm's Input does not wait; Mono's SerialPort reads block while nothing has arrived.
                If port.BytesToRead = 0 Then Return ""
                If InputLen = 0 Then Return port.ReadExisting()
                Dim buf(Math.Min(InputLen, port.BytesToRead) - 1) As Char
                Return New String(buf, 0, port.Read(buf, 0, buf.Length))
            End Get
        End Property

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then port.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
