' Stands in for the serial line between the program and the GSM modem (or a unit on a direct link): a
' pseudo-terminal whose slave is linked under a COM-like name (e.g. ./COM7) in the current folder, where
' Mono's SerialPort opens "COM7". The program's closing of the port is seen as the slave's hang-up.
Imports System.Runtime.InteropServices

''' <summary>The far end of the line: takes the bytes that arrived and gives the bytes to send back.</summary>
Public Interface ILineEnd
    Function Receive(data As Byte()) As Byte()
    ''' <summary>The program has closed the port.</summary>
    Sub HangUp()
End Interface

Public NotInheritable Class Pty
    Implements IDisposable

    <StructLayout(LayoutKind.Sequential)>
    Private Structure PollFd
        Public Fd As Integer
        Public Events As Short
        Public REvents As Short
    End Structure

    Private Declare Function posix_openpt Lib "libc" (flags As Integer) As Integer
    Private Declare Function grantpt Lib "libc" (fd As Integer) As Integer
    Private Declare Function unlockpt Lib "libc" (fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc" (fd As Integer) As IntPtr
    Private Declare Function symlink Lib "libc" (target As String, linkpath As String) As Integer
    Private Declare Function read Lib "libc" (fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    Private Declare Function write Lib "libc" (fd As Integer, buf As Byte(), count As IntPtr) As IntPtr
    Private Declare Function close Lib "libc" (fd As Integer) As Integer
    Private Declare Function poll Lib "libc" (fds As PollFd(), nfds As UIntPtr, timeout As Integer) As Integer

    Private Const O_RDWR As Integer = 2, O_NOCTTY As Integer = &H100
    Private Const POLLIN As Short = 1, POLLHUP As Short = &H10

    Private ReadOnly master As Integer
    Private ReadOnly link As String

    ''' <summary>Opens a pseudo-terminal and links its slave as name in the current folder.</summary>
    Public Sub New(name As String)
        master = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Throw New IO.IOException("no pseudo-terminal")
        link = IO.Path.GetFullPath(name)
        IO.File.Delete(link)
        If symlink(Marshal.PtrToStringAnsi(ptsname(master)), link) <> 0 Then Throw New IO.IOException("cannot link " & link)
    End Sub

    ''' <summary>Passes what the program writes to far, and far's answers back, until the process ends.</summary>
    Public Sub Serve(far As ILineEnd)
        Dim fds = {New PollFd With {.Fd = master, .Events = POLLIN}}
        Dim buf(4095) As Byte
        Dim open = False
        Do
            poll(fds, New UIntPtr(1), 1000)
            Dim n = If((fds(0).REvents And POLLIN) <> 0, read(master, buf, New IntPtr(buf.Length)).ToInt32(), 0)
            If n > 0 Then
                open = True
                Try
                    Dim answer = far.Receive(buf.Take(n).ToArray())
                    If answer.Length > 0 Then write(master, answer, New IntPtr(answer.Length))
                Catch ex As Exception
                    Console.WriteLine("stand-in: " & ex.ToString())
                End Try
            ElseIf (fds(0).REvents And POLLHUP) <> 0 OrElse n < 0 Then
                ' No process holds the slave: the program has closed the port (or not opened it yet).
                If open Then far.HangUp()
                open = False
                Threading.Thread.Sleep(20)
            End If
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(link)
        close(master)
    End Sub
End Class
