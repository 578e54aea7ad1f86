' Moves the eight numbered status slots on the main window through a simple state machine. The
' label text itself is the state: "Connected..To -->" becomes "Downloading..-->",
' "Downloading..-->" or "Sending..To -->" becomes "Complete", and "Connecting..To -->" becomes
' "Connection Failed !". Each routine checks lblStatus1 to lblStatus8 in that order and changes
' only the first label whose text equals the expected literal. Other code must have written that
' text beforehand, or the call changes no label. NotConnected also zeroes the progress bar and
' closes the port through DisconnectPort.
Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.Security.AccessControl
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Deployment.Application
Imports EvmeDor.FirebirdSql.Data.FirebirdClient
Partial Module CodeModule



    ''' <summary>
    ''' Marks the first slot that shows "Connected..To --&gt;" as downloading and sets the parent
    ''' window's status strip. The ElseIf chain changes at most one slot per call, and the
    ''' lowest-numbered slot wins. For example, if slots 3 and 5 both read connected, only slot 3
    ''' changes; a second call would then pick slot 5. If no label matches, neither the labels nor
    ''' the status strip change.
    ''' </summary>
    Public Sub downloaddata()
        ' The label text must equal the literal exactly, including its dots, spaces and arrow, so
        ' any change to the text written elsewhere has to be copied into every branch here.
        If mainWindow.lblStatus1.Text = "Connected..To -->" Then
            mainWindow.lblStatus1.Text = "Downloading..-->"
            ' The status strip message is the same in every branch. The new label text
            ' "Downloading..-->" is the value downloadcomplete looks for, so the two literals must
            ' stay in step.
            frmMDIParent.ToolStripStatusLbl.Text = "Downloading Calendar.."
        ElseIf mainWindow.lblStatus2.Text = "Connected..To -->" Then
            mainWindow.lblStatus2.Text = "Downloading..-->"
            frmMDIParent.ToolStripStatusLbl.Text = "Downloading Calendar.."
        ElseIf mainWindow.lblStatus3.Text = "Connected..To -->" Then
            mainWindow.lblStatus3.Text = "Downloading..-->"
            frmMDIParent.ToolStripStatusLbl.Text = "Downloading Calendar.."
        ElseIf mainWindow.lblStatus4.Text = "Connected..To -->" Then
            mainWindow.lblStatus4.Text = "Downloading..-->"
            frmMDIParent.ToolStripStatusLbl.Text = "Downloading Calendar.."
        ElseIf mainWindow.lblStatus5.Text = "Connected..To -->" Then
            mainWindow.lblStatus5.Text = "Downloading..-->"
            frmMDIParent.ToolStripStatusLbl.Text = "Downloading Calendar.."
        ElseIf mainWindow.lblStatus6.Text = "Connected..To -->" Then
            mainWindow.lblStatus6.Text = "Downloading..-->"
            frmMDIParent.ToolStripStatusLbl.Text = "Downloading Calendar.."
        ElseIf mainWindow.lblStatus7.Text = "Connected..To -->" Then
            mainWindow.lblStatus7.Text = "Downloading..-->"
            frmMDIParent.ToolStripStatusLbl.Text = "Downloading Calendar.."
        ElseIf mainWindow.lblStatus8.Text = "Connected..To -->" Then
            mainWindow.lblStatus8.Text = "Downloading..-->"
            frmMDIParent.ToolStripStatusLbl.Text = "Downloading Calendar.."
        End If

    End Sub

    ''' <summary>
    ''' Finishes a send on the first slot whose label reads "Sending..To --&gt;": it restores the
    ''' label's look, writes "Complete" and shows that slot's PicT picture. Unlike downloaddata and
    ''' NotConnected, it leaves the status strip and the progress bar untouched. If no slot matches,
    ''' the call changes nothing.
    ''' </summary>
    Public Sub Sentdata()
        If mainWindow.lblStatus1.Text = "Sending..To -->" Then
            ' On a WinForms control, setting ForeColor to Color.Empty makes the label take its
            ' colour from its parent again. This clears any colour set earlier, such as the red
            ' that NotConnected applies.
            mainWindow.lblStatus1.ForeColor = Color.Empty
            ' A new Font is built from the current one with Regular style, which clears any bold
            ' or other style an earlier step gave the label while keeping its family and size.
            mainWindow.lblStatus1.Font = New Font(mainWindow.lblStatus1.Font, FontStyle.Regular)
            mainWindow.lblStatus1.Text = "Complete"
            ' Once a label reads "Complete", no routine in this module matches it again. Later
            ' calls skip that slot until other code writes a new status into it.
            mainWindow.PicT1.Visible = True
        ElseIf mainWindow.lblStatus2.Text = "Sending..To -->" Then
            mainWindow.lblStatus2.ForeColor = Color.Empty
            mainWindow.lblStatus2.Font = New Font(mainWindow.lblStatus2.Font, FontStyle.Regular)
            mainWindow.lblStatus2.Text = "Complete"
            mainWindow.PicT2.Visible = True
        ElseIf mainWindow.lblStatus3.Text = "Sending..To -->" Then
            mainWindow.lblStatus3.ForeColor = Color.Empty
            mainWindow.lblStatus3.Font = New Font(mainWindow.lblStatus3.Font, FontStyle.Regular)
            mainWindow.lblStatus3.Text = "Complete"
            mainWindow.PicT3.Visible = True
        ElseIf mainWindow.lblStatus4.Text = "Sending..To -->" Then
            mainWindow.lblStatus4.ForeColor = Color.Empty
            mainWindow.lblStatus4.Font = New Font(mainWindow.lblStatus4.Font, FontStyle.Regular)
            mainWindow.lblStatus4.Text = "Complete"
            mainWindow.PicT4.Visible = True
        ElseIf mainWindow.lblStatus5.Text = "Sending..To -->" Then
            mainWindow.lblStatus5.ForeColor = Color.Empty
            mainWindow.lblStatus5.Font = New Font(mainWindow.lblStatus5.Font, FontStyle.Regular)
            mainWindow.lblStatus5.Text = "Complete"
            mainWindow.PicT5.Visible = True
        ElseIf mainWindow.lblStatus6.Text = "Sending..To -->" Then
            mainWindow.lblStatus6.ForeColor = Color.Empty
            mainWindow.lblStatus6.Font = New Font(mainWindow.lblStatus6.Font, FontStyle.Regular)
            mainWindow.lblStatus6.Text = "Complete"
            mainWindow.PicT6.Visible = True
        ElseIf mainWindow.lblStatus7.Text = "Sending..To -->" Then
            mainWindow.lblStatus7.ForeColor = Color.Empty
            mainWindow.lblStatus7.Font = New Font(mainWindow.lblStatus7.Font, FontStyle.Regular)
            mainWindow.lblStatus7.Text = "Complete"
            mainWindow.PicT7.Visible = True
        ElseIf mainWindow.lblStatus8.Text = "Sending..To -->" Then
            mainWindow.lblStatus8.ForeColor = Color.Empty
            mainWindow.lblStatus8.Font = New Font(mainWindow.lblStatus8.Font, FontStyle.Regular)
            mainWindow.lblStatus8.Text = "Complete"
            mainWindow.PicT8.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Does for downloads what Sentdata does for sends. It finds the first slot that downloaddata
    ''' left as "Downloading..--&gt;", restores the label's colour and style, writes "Complete" and
    ''' shows the matching PicT picture. If no slot is downloading, nothing changes.
    ''' </summary>
    Public Sub downloadcomplete()
        If mainWindow.lblStatus1.Text = "Downloading..-->" Then
            mainWindow.lblStatus1.ForeColor = Color.Empty
            mainWindow.lblStatus1.Font = New Font(mainWindow.lblStatus1.Font, FontStyle.Regular)
            mainWindow.lblStatus1.Text = "Complete"
            mainWindow.PicT1.Visible = True
        ElseIf mainWindow.lblStatus2.Text = "Downloading..-->" Then
            mainWindow.lblStatus2.ForeColor = Color.Empty
            mainWindow.lblStatus2.Font = New Font(mainWindow.lblStatus2.Font, FontStyle.Regular)
            mainWindow.lblStatus2.Text = "Complete"
            mainWindow.PicT2.Visible = True
        ElseIf mainWindow.lblStatus3.Text = "Downloading..-->" Then
            mainWindow.lblStatus3.ForeColor = Color.Empty
            mainWindow.lblStatus3.Font = New Font(mainWindow.lblStatus3.Font, FontStyle.Regular)
            mainWindow.lblStatus3.Text = "Complete"
            mainWindow.PicT3.Visible = True
        ElseIf mainWindow.lblStatus4.Text = "Downloading..-->" Then
            mainWindow.lblStatus4.ForeColor = Color.Empty
            mainWindow.lblStatus4.Font = New Font(mainWindow.lblStatus4.Font, FontStyle.Regular)
            mainWindow.lblStatus4.Text = "Complete"
            mainWindow.PicT4.Visible = True
        ElseIf mainWindow.lblStatus5.Text = "Downloading..-->" Then
            mainWindow.lblStatus5.ForeColor = Color.Empty
            mainWindow.lblStatus5.Font = New Font(mainWindow.lblStatus5.Font, FontStyle.Regular)
            mainWindow.lblStatus5.Text = "Complete"
            mainWindow.PicT5.Visible = True
        ElseIf mainWindow.lblStatus6.Text = "Downloading..-->" Then
            mainWindow.lblStatus6.ForeColor = Color.Empty
            mainWindow.lblStatus6.Font = New Font(mainWindow.lblStatus6.Font, FontStyle.Regular)
            mainWindow.lblStatus6.Text = "Complete"
            mainWindow.PicT6.Visible = True
        ElseIf mainWindow.lblStatus7.Text = "Downloading..-->" Then
            mainWindow.lblStatus7.ForeColor = Color.Empty
            mainWindow.lblStatus7.Font = New Font(mainWindow.lblStatus7.Font, FontStyle.Regular)
            mainWindow.lblStatus7.Text = "Complete"
            mainWindow.PicT7.Visible = True
        ElseIf mainWindow.lblStatus8.Text = "Downloading..-->" Then
            mainWindow.lblStatus8.ForeColor = Color.Empty
            mainWindow.lblStatus8.Font = New Font(mainWindow.lblStatus8.Font, FontStyle.Regular)
            mainWindow.lblStatus8.Text = "Complete"
            mainWindow.PicT8.Visible = True
        End If


    End Sub
    ''' <summary>
    ''' Handles a failed connection attempt on the first slot whose label reads "Connecting..To
    ''' --&gt;". It turns that label red, writes "Connection Failed !", shows the slot's PicE
    ''' picture instead of PicT, closes the port and updates the parent status strip.
    ''' </summary>
    Public Sub NotConnected()
        ' The progress bar is reset before any label is checked, so it goes to zero on every call,
        ' even when no slot is connecting.
        mainWindow.ProgressGSm.Value = 0
        If mainWindow.lblStatus1.Text = "Connecting..To -->" Then
            mainWindow.lblStatus1.ForeColor = Color.Red
            ' The red colour set just above stays on the label until Sentdata or downloadcomplete
            ' reset the ForeColor, but neither of those matches the "Connection Failed !" text, so
            ' some other code has to clear it.
            mainWindow.lblStatus1.Font = New Font(mainWindow.lblStatus1.Font, FontStyle.Regular)
            mainWindow.lblStatus1.Text = "Connection Failed !"
            mainWindow.PicE1.Visible = True
            ' DisconnectPort runs only inside a matching branch, once per call. If no label reads
            ' "Connecting..To -->", the port is left as it was.
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus2.Text = "Connecting..To -->" Then
            mainWindow.lblStatus2.ForeColor = Color.Red
            mainWindow.lblStatus2.Font = New Font(mainWindow.lblStatus2.Font, FontStyle.Regular)
            mainWindow.lblStatus2.Text = "Connection Failed !"
            mainWindow.PicE2.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus3.Text = "Connecting..To -->" Then
            mainWindow.lblStatus3.ForeColor = Color.Red
            mainWindow.lblStatus3.Font = New Font(mainWindow.lblStatus3.Font, FontStyle.Regular)
            mainWindow.lblStatus3.Text = "Connection Failed !"
            mainWindow.PicE3.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus4.Text = "Connecting..To -->" Then
            mainWindow.lblStatus4.ForeColor = Color.Red
            mainWindow.lblStatus4.Font = New Font(mainWindow.lblStatus4.Font, FontStyle.Regular)
            mainWindow.lblStatus4.Text = "Connection Failed !"
            mainWindow.PicE4.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus5.Text = "Connecting..To -->" Then
            mainWindow.lblStatus5.ForeColor = Color.Red
            mainWindow.lblStatus5.Font = New Font(mainWindow.lblStatus5.Font, FontStyle.Regular)
            mainWindow.lblStatus5.Text = "Connection Failed !"
            mainWindow.PicE5.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus6.Text = "Connecting..To -->" Then
            mainWindow.lblStatus6.ForeColor = Color.Red
            mainWindow.lblStatus6.Font = New Font(mainWindow.lblStatus6.Font, FontStyle.Regular)
            mainWindow.lblStatus6.Text = "Connection Failed !"
            mainWindow.PicE6.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus7.Text = "Connecting..To -->" Then
            mainWindow.lblStatus7.ForeColor = Color.Red
            mainWindow.lblStatus7.Font = New Font(mainWindow.lblStatus7.Font, FontStyle.Regular)
            mainWindow.lblStatus7.Text = "Connection Failed !"
            mainWindow.PicE7.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        ElseIf mainWindow.lblStatus8.Text = "Connecting..To -->" Then
            mainWindow.lblStatus8.ForeColor = Color.Red
            mainWindow.lblStatus8.Font = New Font(mainWindow.lblStatus8.Font, FontStyle.Regular)
            mainWindow.lblStatus8.Text = "Connection Failed !"
            mainWindow.PicE8.Visible = True
            mainWindow.DisconnectPort()
            frmMDIParent.ToolStripStatusLbl.Text = "Connection to Pulsa Failed"
        End If
    End Sub

End Module
