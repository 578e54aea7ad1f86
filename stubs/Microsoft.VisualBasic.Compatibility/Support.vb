' Stands in for the VB6 compatibility runtime (Microsoft.VisualBasic.Compatibility), which is not available on Mono:
' the Support module of Microsoft.VisualBasic.Compatibility.VB6.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        Private dpi As SizeF

        ' Pixels per inch of the screen; a twip is 1/1440 inch.
        Private Function ScreenDpi() As SizeF
            If dpi.IsEmpty Then
                Using g = Graphics.FromHwnd(IntPtr.Zero)
                    dpi = New SizeF(g.DpiX, g.DpiY)
                End Using
            End If
            Return dpi
        End Function

        Public Function PixelsToTwipsX(X As Double) As Double
            Return X * 1440 / ScreenDpi().Width
        End Function

        Public Function PixelsToTwipsY(Y As Double) As Double
            Return Y * 1440 / ScreenDpi().Height
        End Function

        Public Function TwipsToPixelsX(X As Double) As Double
            Return X * ScreenDpi().Width / 1440
        End Function

        Public Function TwipsToPixelsY(Y As Double) As Double
            Return Y * ScreenDpi().Height / 1440
        End Function

        ''' <summary>VB6 Format: "w" is the weekday number (Sunday = 1) and "DDDD" the full day name.</summary>
        Public Function Format(Expression As Object, Optional Style As String = "") As String
            Select Case Style
                Case "w"
                    Return CStr(Weekday(CDate(Expression)))
                Case "DDDD"
                    Style = "dddd"
            End Select
            Return Strings.Format(Expression, Style)
        End Function

        ''' <summary>As VB6 List(Index): "" when there is no such item.</summary>
        Public Function GetItemString(LB As ComboBox, Index As Integer) As String
            If Index < 0 OrElse Index >= LB.Items.Count Then Return ""
            Return LB.GetItemText(LB.Items(Index))
        End Function

        Public Function FontChangeBold(CurrentFont As Font, Bold As Boolean) As Font
            Return New Font(CurrentFont, If(Bold, CurrentFont.Style Or FontStyle.Bold, CurrentFont.Style And Not FontStyle.Bold))
        End Function

    End Module

End Namespace
