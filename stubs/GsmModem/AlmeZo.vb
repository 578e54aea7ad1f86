' Stands in for an AlmeZo unit on a direct serial link (no modem in between), as the program's MSComm path talks to it
' (the AlmeZo tab, and the firmware upgrade). Started with "direct" in place of the numbers:
'     mono GsmModem.exe COM3 direct
' Besides what a unit behind the modem does (Unit), it keeps 16 file slots and has a boot loader:
'   "AT" (bare)                             -> ACK
'   "RF" (bare)                             -> for each slot 1-16 its 20-byte record: "FN", the slot, the file's minute,
'                                              hour, day, month, year in BCD, its name in 12 bytes (FF: empty or unused)
'   [length][ct|fn|sp|sc|et ...]             upload packets, each -> ACK; at et the file is kept in the slot fn named
'   "BL" (bare)                             -> ACK; from then on [length]["S1"|"S9"][count address data checksum]
'                                              records, each answered with the checksum byte the unit computes over it,
'                                              and kept by type and address (a record sent again replaces itself);
'                                              S9 ends the boot loader.
Imports System.Text

Public Class AlmeZo
    Inherits Unit
    Implements ILineEnd

    Public Class StoredFile
        Public Name As String
        Public Time As Date
        Public Patterns As Byte()()
        Public Blocks As SortedDictionary(Of Integer, Byte())
    End Class

    ''' <summary>Slots 1-16; Nothing is an empty slot.</summary>
    Public ReadOnly Slots(16) As StoredFile
    ''' <summary>The firmware records received after BL ("S", type, count, address, data, checksum).</summary>
    Public ReadOnly Firmware As New List(Of Byte())
    Private booting As Boolean

    Public Sub New()
        MyBase.New("AlmeZo")
    End Sub

    Public Shared Function Serve(port As String) As Integer
        Using line As New Pty(port)
            Console.WriteLine("AlmeZo on a direct link on {0}", port)
            line.Serve(New AlmeZo())
        End Using
        Return 0
    End Function

    Private Function LineReceive(data As Byte()) As Byte() Implements ILineEnd.Receive
        Return Receive(data)
    End Function

    Private Sub LineHangUp() Implements ILineEnd.HangUp
        HangUp()
    End Sub

    Protected Overrides Function TakeOne(answer As StringBuilder) As Integer
        If Pending.Count < 2 Then Return 0
        Select Case Encoding.ASCII.GetString(Pending.GetRange(0, 2).ToArray())
            Case "RF"
                Console.WriteLine("AlmeZo: RF")
                For slot = 1 To 16
                    answer.Append(Record(slot))
                Next
                Return 2
            Case "BL"
                Console.WriteLine("AlmeZo: boot loader")
                booting = True
                Firmware.Clear()
                answer.Append("ACK" & vbCrLf)
                Return 2
        End Select
        ' An upload packet's first byte after its length is a small letter; a firmware record's is "S".
        If booting AndAlso Pending(1) = AscW("S"c) Then
            Dim length = Pending(0)
            If Pending.Count < length + 1 Then Return 0
            answer.Append(ChrW(FirmwareRecord(Pending.GetRange(1, length).ToArray())))
            Return length + 1
        End If
        Return MyBase.TakeOne(answer)
    End Function

    Protected Overrides Function Packet(p As Byte()) As String
        Dim reply = MyBase.Packet(p)
        If reply = "ACK" AndAlso p(0) = AscW("e"c) AndAlso FileSlot >= 1 AndAlso FileSlot <= 16 Then
            Slots(FileSlot) = New StoredFile With {.Name = FileName, .Time = FileTime, .Patterns = CType(Patterns.Clone(), Byte()()),
                                                   .Blocks = New SortedDictionary(Of Integer, Byte())(Blocks)}
            Console.WriteLine("AlmeZo: slot {0} holds {1} of {2:dd/MM/yyyy HH:mm}", FileSlot, FileName, FileTime)
        End If
        Return reply
    End Function

    ''' <summary>A slot's FN record.</summary>
    Private Function Record(slot As Integer) As String
        Dim file = Slots(slot)
        If file Is Nothing Then Return "FN" & ChrW(slot) & StrDup(17, ChrW(255))
        Dim t = file.Time
        Dim bcd = {t.Minute, t.Hour, t.Day, t.Month, t.Year Mod 100}.Select(Function(n) ChrW((n \ 10) * 16 + n Mod 10))
        Return "FN" & ChrW(slot) & String.Concat(bcd) & Left(file.Name, 12).PadRight(12, ChrW(255))
    End Function

    ''' <summary>Keeps a firmware record; returns its checksum: the low byte of the ones' complement of the sum of its
    ''' count, address and data bytes.</summary>
    Private Function FirmwareRecord(s As Byte()) As Byte
        Dim sum = 0
        For i = 2 To s.Length - 2
            sum += s(i)
        Next
        Dim at = Firmware.FindIndex(Function(r) r(1) = s(1) AndAlso r(3) = s(3) AndAlso r(4) = s(4))
        If at < 0 Then Firmware.Add(s) Else Firmware(at) = s
        Console.WriteLine("AlmeZo: firmware record {0}", SRecord(s))
        If s(1) = AscW("9"c) Then
            booting = False
            Console.WriteLine("AlmeZo: firmware of {0} records: {1}", Firmware.Count, String.Join(" ", Firmware.Select(AddressOf SRecord)))
        End If
        Return CByte(Not sum And &HFF)
    End Function

    ''' <summary>A kept record as a line of an S-record file.</summary>
    Private Shared Function SRecord(r As Byte()) As String
        Return Encoding.ASCII.GetString(r, 0, 2) & BitConverter.ToString(r, 2).Replace("-", "")
    End Function
End Class
