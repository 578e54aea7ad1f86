Imports System.IO.Ports
Imports System.Linq

''' <summary>
''' The modem search of frmModemSetup. The form makes a new instance for every call, so the
''' search state lives in the CodeModule globals (portlist, NoOfAvailablePorts, foundport,
''' IsModemFound, ModemNameATI3/4, Stop_Modem_Search) and the open port in a shared field.
''' NoOfAvailablePorts counts down the ports of portlist still to report; -1 means none is left.
''' </summary>
Public Class ModemSetup

    Private Shared SearchPort As SerialPort

    ''' <summary>
    ''' Fills portlist with the numbers of the machine's "COMn" ports. Mono names the machine's ports
    ''' /dev/ttyS* and opens a port name as a path, so a "COMn" in the working folder is one too.
    ''' </summary>
    Public Function Available_SerialPorts() As Boolean
        Dim ports As New List(Of Integer)
        For Each name As String In My.Computer.Ports.SerialPortNames.Concat(IO.Directory.GetFiles(CurDir(), "COM*").Select(AddressOf IO.Path.GetFileName))
            If name.StartsWith("COM") AndAlso IsNumeric(name.Substring(3)) AndAlso Not ports.Contains(CInt(name.Substring(3))) Then ports.Add(CInt(name.Substring(3)))
        Next
        ports.Sort()
        portlist = ports.ToArray()
        NoOfAvailablePorts = UBound(portlist)
        Return NoOfAvailablePorts > -1
    End Function

    ''' <summary>The index in portlist of the port to check now, or -1 when none is left.</summary>
    Public Function doAssignPortNo() As Integer
        If NoOfAvailablePorts < 0 Then Return -1
        Return UBound(portlist) - NoOfAvailablePorts
    End Function

    ''' <summary>
    ''' Sends "AT" to COMn. On "OK" it sets foundport and IsModemFound and asks ATI3 and ATI4 for
    ''' the modem's name. Runs on the worker thread, so it touches no control.
    ''' </summary>
    Public Sub Check_For_Modem(ByVal port As Integer)
        IsModemFound = False
        If Stop_Modem_Search Then Exit Sub
        Try
            SearchPort = My.Computer.Ports.OpenSerialPort("COM" & port, 57600, Parity.None, 8, StopBits.One)
            SearchPort.DtrEnable = True
            SearchPort.RtsEnable = True
            SearchPort.ReadTimeout = 5000

            AskModem("AT")
            foundport = port
            IsModemFound = True
            ModemNameATI3 = AskModem("ATI3")
            ModemNameATI4 = AskModem("ATI4")
        Catch
        Finally
            close_CommPort()
        End Try
    End Sub

    ''' <summary>
    ''' Sends the command and reads lines until "OK" (or "ERROR"); returns the lines between,
    ''' without the echoed command. A ReadLine timeout throws.
    ''' </summary>
    Private Function AskModem(ByVal command As String) As String
        Dim line As String
        Dim reply As String = ""
        SearchPort.Write(command & vbCr)
        Threading.Thread.Sleep(200)
        Do
            line = Trim(SearchPort.ReadLine.Replace(vbCr, ""))
            If InStr(line, "OK") > 0 Or InStr(line, "ERROR") > 0 Then Return Trim(reply)
            If line <> "" And line <> command Then reply = reply & " " & line
        Loop
    End Function

    Public Function Display_Modem_Status(ByVal portName As String) As String
        If IsModemFound Then Return "Modem found on " & portName
        Return "Please wait searching in progess..."
    End Function

    ''' <summary>
    ''' Adds "  " + port (5 characters) + name to the list: LstboxCom_SelectedIndexChanged takes
    ''' characters 3-7 as the port and the rest as the name.
    ''' </summary>
    Public Sub Display_Modem_Name(ByVal port As Integer, ByVal name As String)
        frmModemSetup.LstboxCom.Items.Add(Space(2) & CStr(port).PadRight(5) & name)
    End Sub

    ''' <summary>Counts off the port just reported and lets the form catch up.</summary>
    Public Sub DoClearMemoryAgain()
        NoOfAvailablePorts = NoOfAvailablePorts - 1
        frmModemSetup.clearMemory()
    End Sub

    Public Sub close_CommPort()
        If SearchPort IsNot Nothing AndAlso SearchPort.IsOpen Then
            SearchPort.DtrEnable = False
            SearchPort.RtsEnable = False
            SearchPort.Close()
        End If
    End Sub

End Class
