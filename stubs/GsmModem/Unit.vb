' Stands in for a remote switching unit (Pulsa) behind the GSM modem. It keeps what the program uploads (clock, file
' name, the 8 switching patterns, the calendar blocks) and answers the program's queries from it:
'   "AT" (bare)                      -> ACK
'   [length][ct|fn|sp|sc|et ...]      upload packets, each -> ACK
'   CR LF RV|RS|RF|PT|NS|EC|ON<min> CR LF, CR LF SP|SC <one byte> CR LF -> one line, CR LF ended
' Unused pattern slots and calendar days come as bytes 3F ('?', what the SerialPort's ASCII makes of FF) or FF.
Imports System.Text

Public Class Unit
    Public ReadOnly Serial As String
    Public ReadOnly Version As String
    ''' <summary>The unit's clock is the machine's clock plus this.</summary>
    Public ClockOffset As TimeSpan
    Public FileName As String = ""
    Public FileSlot As Integer
    Public FileTime As Date
    ''' <summary>Per pattern 0-7: 5 slots of minute on, hour on, minute off, hour off; Nothing when not sent.</summary>
    Public ReadOnly Patterns(7)() As Byte
    ''' <summary>Per calendar block 0-45: 16 days of day, month, year (2 digits), pattern.</summary>
    Public ReadOnly Blocks As New SortedDictionary(Of Integer, Byte())
    Public LightsOnUntil As Date

    Protected ReadOnly Pending As New List(Of Byte)

    Public Sub New(serial As String, Optional version As String = "PULSA 2.10")
        Me.Serial = serial
        Me.Version = version
    End Sub

    Public ReadOnly Property Clock As Date
        Get
            Return Now.Add(ClockOffset)
        End Get
    End Property

    Public Function Receive(data As Byte()) As Byte()
        Pending.AddRange(data)
        Dim answer As New StringBuilder
        Do
            Dim used = TakeOne(answer)
            If used = 0 Then Exit Do
            Pending.RemoveRange(0, used)
        Loop
        Return Modem.Latin1(answer.ToString())
    End Function

    ''' <summary>The call has ended: a half-received message is dropped.</summary>
    Public Overridable Sub HangUp()
        Pending.Clear()
    End Sub

    ''' <summary>Answers the message at the front of Pending; returns the bytes it took, 0 while it is incomplete.</summary>
    Protected Overridable Function TakeOne(answer As StringBuilder) As Integer
        If Pending.Count < 2 Then Return 0
        If Pending(0) = AscW("A"c) AndAlso Pending(1) = AscW("T"c) Then
            answer.Append("ACK" & vbCrLf)
            Return 2
        End If
        ' CR LF opens a text command; a packet whose length byte is 13 goes on with letters, not LF.
        If Pending(0) = 13 AndAlso Pending(1) = 10 Then
            Dim ends As Integer
            If Pending.Count >= 4 AndAlso Pending(2) = AscW("S"c) AndAlso (Pending(3) = AscW("P"c) OrElse Pending(3) = AscW("C"c)) Then
                ends = 5 ' SP and SC take one raw byte, which may be a CR or LF itself
                If Pending.Count < ends + 2 Then Return 0
            Else
                ends = Enumerable.Range(2, Math.Max(0, Pending.Count - 3)).FirstOrDefault(Function(i) Pending(i) = 13 AndAlso Pending(i + 1) = 10)
                If ends = 0 Then Return 0
            End If
            Dim text = Encoding.GetEncoding(28591).GetString(Pending.GetRange(2, ends - 2).ToArray())
            Dim reply = Command(text)
            If reply IsNot Nothing Then answer.Append(reply & vbCrLf)
            Return ends + 2
        End If
        Dim length = Pending(0)
        If Pending.Count < length + 1 Then Return 0
        Dim reply2 = Packet(Pending.GetRange(1, length).ToArray())
        If reply2 IsNot Nothing Then answer.Append(reply2 & vbCrLf)
        Return length + 1
    End Function

    ''' <summary>Keeps an upload packet (without its length byte); the answer line, or Nothing.</summary>
    Protected Overridable Function Packet(p As Byte()) As String
        Dim kind = Encoding.ASCII.GetString(p, 0, Math.Min(2, p.Length))
        Select Case kind
            Case "ct"
                Try
                    Dim time = New Date(2000 + p(7), p(6), p(5), p(3), p(2), 0)
                    ClockOffset = time - Now
                    Console.WriteLine("unit {0}: clock set to {1:dd/MM/yyyy HH:mm}", Serial, time)
                Catch ex As ArgumentOutOfRangeException
                    Console.WriteLine("unit {0}: bad clock packet", Serial)
                    Return "NAK"
                End Try
            Case "fn"
                FileSlot = p(2)
                FileName = Encoding.GetEncoding(28591).GetString(p, 3, p.Length - 3)
                FileTime = Clock
                Array.Clear(Patterns, 0, Patterns.Length)
                Blocks.Clear()
                Console.WriteLine("unit {0}: file {1} in slot {2}", Serial, FileName, FileSlot)
            Case "sp"
                Patterns(p(2)) = p.Skip(3).Take(20).ToArray()
            Case "sc"
                Blocks(p(2)) = p.Skip(3).Take(64).ToArray()
            Case "et"
                Console.WriteLine("unit {0}: upload ended, {1} patterns, {2} calendar days up to {3}", Serial,
                                  Patterns.Count(Function(x) x IsNot Nothing AndAlso Enumerable.Range(0, 5).Any(Function(s) Used(x(4 * s)))), Days().Count, EndOfCalendar()?.ToString("dd/MM/yyyy"))
            Case Else
                Console.WriteLine("unit {0}: unknown packet {1}", Serial, BitConverter.ToString(p))
                Return Nothing
        End Select
        Return "ACK"
    End Function

    ''' <summary>The answer line to a text command (CR LF not included), or Nothing.</summary>
    Protected Overridable Function Command(text As String) As String
        If text.Length < 2 Then Return Nothing
        Dim withByte = text.Length = 3 AndAlso (text.StartsWith("SP") OrElse text.StartsWith("SC"))
        Console.WriteLine("unit {0}: {1}", Serial, If(withByte, text.Substring(0, 2) & AscW(text(2)), text))
        Select Case If(withByte Or Not text.StartsWith("S"), text.Substring(0, 2), text)
            Case "RV" : Return Version
            Case "RS" : Return Serial
            Case "RF" : Return If(FileName = "", StrDup(22, ChrW(255)), FileName.PadRight(12, ChrW(255)) & Digits(FileTime))
            Case "PT" : Return Digits(Clock)
            Case "NS"
                Dim nextSwitch = NextSwitchTime()
                Return If(nextSwitch.HasValue, Digits(nextSwitch.Value), StrDup(10, ChrW(255)))
            Case "EC"
                Dim last = EndOfCalendar()
                Return If(last.HasValue, last.Value.ToString("ddMMyy"), StrDup(6, ChrW(255)))
            Case "ON"
                LightsOnUntil = Clock.AddMinutes(Val(text.Substring(2)))
                Console.WriteLine("unit {0}: lights on until {1:HH:mm}", Serial, LightsOnUntil)
                Return "ACK"
            Case "SP"
                Dim slots = Patterns(AscW(text(2)) And 7)
                If slots Is Nothing Then Return ""
                Return String.Concat(Enumerable.Range(0, 5).Select(Function(s) If(Used(slots(4 * s)),
                    String.Concat(slots.Skip(4 * s).Take(4).Select(Function(b) b.ToString("00"))), Space(8))))
            Case "SC"
                Dim days As Byte() = Nothing
                If Not Blocks.TryGetValue(AscW(text(2)), days) Then Return ""
                Return String.Concat(Enumerable.Range(0, 16).Select(Function(d) If(Used(days(4 * d)),
                    String.Concat(days.Skip(4 * d).Take(4).Select(Function(b) b.ToString("00"))), Space(8))))
        End Select
        Return Nothing
    End Function

    Private Shared Function Used(b As Byte) As Boolean
        Return b <> &H3F AndAlso b <> &HFF
    End Function

    ''' <summary>mmHHddMMyy, the layout of the unit's times.</summary>
    Private Shared Function Digits(t As Date) As String
        Return t.ToString("mmHHddMMyy")
    End Function

    ''' <summary>The calendar's days in order, with their pattern.</summary>
    Public Function Days() As List(Of KeyValuePair(Of Date, Integer))
        Dim list As New List(Of KeyValuePair(Of Date, Integer))
        For Each block In Blocks.Values
            For d = 0 To 15
                If Used(block(4 * d)) Then
                    Try
                        list.Add(New KeyValuePair(Of Date, Integer)(New Date(2000 + block(4 * d + 2), block(4 * d + 1), block(4 * d)), block(4 * d + 3)))
                    Catch ex As ArgumentOutOfRangeException
                    End Try
                End If
            Next
        Next
        Return list.OrderBy(Function(x) x.Key).ToList()
    End Function

    Public Function EndOfCalendar() As Date?
        Dim all = Days()
        If all.Count = 0 Then Return Nothing
        Return all.Last().Key
    End Function

    ''' <summary>The first switching (on or off) after the unit's clock, from the calendar and its patterns.</summary>
    Public Function NextSwitchTime() As Date?
        Dim now = Clock
        For Each entry In Days().Where(Function(x) x.Key >= now.Date)
            Dim slots = Patterns(entry.Value And 7)
            If slots Is Nothing Then Continue For
            Dim times As New List(Of Date)
            For s = 0 To 4
                If Used(slots(4 * s)) Then
                    times.Add(entry.Key.AddHours(slots(4 * s + 1)).AddMinutes(slots(4 * s)))
                    times.Add(entry.Key.AddHours(slots(4 * s + 3)).AddMinutes(slots(4 * s + 2)))
                End If
            Next
            Dim later = times.Where(Function(t) t > now).ToList()
            If later.Count > 0 Then Return later.Min()
        Next
        Return Nothing
    End Function
End Class
