' Stands in for the GSM modem: Hayes commands (AT, ATE0/ATE1, ATZ, ATI3, ATI4, ATDT<number>) ended by CR.
' ATDT a number that one of its units answers gives CONNECT, and from then on the line goes to that unit until the
' program closes the port (the program sends no "+++" or ATH); any other number gives NO CARRIER.
Imports System.Text

Public Class Modem
    Implements ILineEnd

    Public Const Name As String = "GSM Modem Stand-in"
    Public Const Revision As String = "Rev 1.0"

    Private ReadOnly units As Dictionary(Of String, Unit)
    Private ReadOnly command As New StringBuilder
    Private echo As Boolean = True
    Private unit As Unit
    Private dialling As Boolean

    ''' <summary>units: the unit that answers each telephone number.</summary>
    Public Sub New(units As Dictionary(Of String, Unit))
        Me.units = units
    End Sub

    Public Function Receive(data As Byte()) As Byte() Implements ILineEnd.Receive
        Dim answer As New List(Of Byte)
        For i = 0 To data.Length - 1
            Dim c = ChrW(data(i))
            If dialling AndAlso c = vbLf Then
                dialling = False ' the LF after the dial command's CR is not the unit's
            ElseIf unit IsNot Nothing Then
                dialling = False
                answer.AddRange(unit.Receive(data.Skip(i).ToArray()))
                Exit For
            Else
                If echo Then answer.Add(data(i))
                If c = vbCr Then
                    answer.AddRange(Latin1(Execute(command.ToString().Trim().ToUpperInvariant())))
                    command.Clear()
                ElseIf c <> vbLf Then
                    command.Append(c)
                End If
            End If
        Next
        Return answer.ToArray()
    End Function

    Public Sub HangUp() Implements ILineEnd.HangUp
        If unit IsNot Nothing Then
            Console.WriteLine("modem: line closed, call to unit {0} ended", unit.Serial)
            unit.HangUp()
        End If
        unit = Nothing
        command.Clear()
    End Sub

    ''' <summary>The modem's answer to one command line: result lines framed by CR LF.</summary>
    Private Function Execute(line As String) As String
        If line = "" Then Return ""
        Console.WriteLine("modem: " & line)
        If Not line.StartsWith("AT") Then Return Result("ERROR")
        Dim rest = line.Substring(2)
        If rest.StartsWith("DT") OrElse rest.StartsWith("D") Then
            Dim dialled = New String(rest.Where(Function(ch) Char.IsDigit(ch)).ToArray())
            ' A dial prefix (outside line) may stand before the unit's number.
            Dim number = units.Keys.FirstOrDefault(Function(k) dialled.EndsWith(k))
            If number Is Nothing Then Return Result("NO CARRIER")
            unit = units(number)
            dialling = True
            Console.WriteLine("modem: connected to unit {0} on {1}", unit.Serial, number)
            Return Result("CONNECT 9600")
        End If
        Select Case rest
            Case "", "E1", "E0", "Z", "&F"
                If rest = "E0" Then echo = False
                If rest = "E1" OrElse rest = "Z" OrElse rest = "&F" Then echo = True
                Return Result("OK")
            Case "I3"
                Return vbCrLf & Name & vbCrLf & Result("OK")
            Case "I4"
                Return vbCrLf & Revision & vbCrLf & Result("OK")
        End Select
        Return Result("ERROR")
    End Function

    Private Shared Function Result(code As String) As String
        Return vbCrLf & code & vbCrLf
    End Function

    Friend Shared Function Latin1(text As String) As Byte()
        Return Encoding.GetEncoding(28591).GetBytes(text)
    End Function
End Class
