' Stands in for a GSM modem on a serial port and the remote units (Pulsas) it dials. Start it in the folder where the
' program runs (the port name opens there as a file):
'     mono GsmModem.exe COM7 0711000001 0711000002=PS0002
' plays a modem on ./COM7 that reaches a unit at each number given (=serial: that unit's serial number; the default is
' "PS" and the number's last six digits). The program that opens the port needs ptyshim.so (beside this program)
' in LD_PRELOAD. What the modem and the units are told and answer goes to standard output.
Module Program
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: GsmModem COMn number[=serial] ... | GsmModem COMn direct")
            Return 2
        End If
        If args(1) = "direct" Then Return AlmeZo.Serve(args(0)) ' an AlmeZo on a direct link, no modem
        Dim units As New Dictionary(Of String, Unit)
        For Each arg In args.Skip(1)
            Dim parts = arg.Split("="c)
            units(parts(0)) = New Unit(If(parts.Length > 1, parts(1), "PS" & Right(parts(0), 6)))
        Next
        Using line As New Pty(args(0))
            Console.WriteLine("modem on {0}, units at {1}", args(0), String.Join(", ", units.Keys))
            line.Serve(New Modem(units))
        End Using
        Return 0
    End Function
End Module
