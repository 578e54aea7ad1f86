' A help form that centres itself on the primary screen when loaded and fills four text boxes with
' usage instructions for defining patterns, allocating them to calendar dates, deploying to the
' device and using the file menu. setFrameVisible shows one of the four matching group boxes by
' index. OK closes the form and sets the parent window's status label to "Ready".
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class Instruction
    Inherits System.Windows.Forms.Form
    Private Sub Instruction_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Converts to twips and back, so the result is half the spare screen space in pixels; e.g.
        ' a 768-pixel screen and a 368-pixel form give Top = 200.
        Me.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2)
        Me.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)

        ' Paragraphs are joined by vbCrLf & " " & vbCrLf, which leaves a line holding one space
        ' between them.
        definitionTxt.Text = "There are eight possible switching patterns, each on a different row." & vbCrLf & " " & vbCrLf & "Enter a label at the left hand side and set the times for switching on and off, by using the arrows or entering text into the time fields." & vbCrLf & " " & vbCrLf & "When these are set, click on 'Calendar' and you will be taken to the next screen tab."
        allocationTxt.Text = "In this screen tab, you allocate the patterns, defined in the definition tab, to dates on the calendar. " & vbCrLf & " " & vbCrLf & "Select the year you want to configure from the drop-down list." & vbCrLf & " " & vbCrLf & "Select dates by clicking on the calendar date.  Additionally, you can select all chosen days in a date range." & vbCrLf & " " & vbCrLf & "Allocate a pattern to your selection by double-clicking on the pattern icon." & vbCrLf & " " & vbCrLf & "When this is done, save your configuration and go to the Deployment screen tab."
        uploadTxt.Text = "In this screen tab, you can set the communication port, test the connection and set the timeout duration. " & vbCrLf & " " & vbCrLf & "Make sure that the hand-held device is turned on and is connected to the computer's serial port/usb port, enter a file name, and click on Deploy." & vbCrLf & " " & vbCrLf & "If all goes well, the data will be transferred successfully and you will be notified of this." & vbCrLf & " " & vbCrLf & "If the device does not confirm receipt of the data, the process is aborted, and you can test the connection and try again."
        menuTxt.Text = "Open, Save, Save As: Load and save switching patterns and allocations, using the standard windows dialogue boxes."
    End Sub
    Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
        Me.Close()
        ' The status label is reset after Close, so it reads "Ready" once the help is dismissed.
        frmMDIParent.ToolStripStatusLbl.Text = "Ready"

    End Sub

#Region "Set GroupBoxes to Visible "
    ''' <summary>
    ''' Hides all four boxes before the Select, so at most one stays visible; a value outside 0 to 3
    ''' leaves every box hidden, and frm itself is never changed.
    ''' </summary>
    Public Overloads Sub setFrameVisible(ByRef frm As Short)

        allocationFrm.Visible = False
        definitionFrm.Visible = False
        uploadFrm.Visible = False
        menuFrm.Visible = False

        Select Case frm

            ' Index 0 is the allocation box and 1 the definition box.
            Case 0
                'allocation frame
                allocationFrm.Visible = True

            Case 1
                'definition frame
                definitionFrm.Visible = True

            Case 2
                'upload frame
                uploadFrm.Visible = True

            Case 3
                'menus frame
                menuFrm.Visible = True

        End Select

    End Sub

#End Region

End Class
