''' <summary>
''' Lets the user pick an S19 firmware file, find the device on a serial port and then send the file
''' to it record by record. Browsing enables the deploy frame, and scanning sets the shared
''' connected flag that deployment requires. Deployment counts the file's lines to size the progress
''' bar and asks the device to accept a load with "BL". It then sends each S1 or S9 record as its
''' two type letters followed by raw bytes. A record is resent until the checksum the device returns
''' matches the record's own last byte, and every step is logged to firmware.log.
''' </summary>
Friend Class Firmware
 Inherits System.Windows.Forms.Form
 ''' <summary>
 ''' Set to -1 at the start of each scan and to the first port that answers, so a failed scan leaves
 ''' -1 rather than a stale port.
 ''' </summary>
 Dim CommPort As Short
 ''' <summary>
 ''' 0 or 1; it gates DeployBtn and is the only value ConnectChk is allowed to show.
 ''' </summary>
 Dim connected As Short

 Private Sub BrowseBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrowseBtn.Click
  Dim filename As String

  On Error GoTo BrowseBtn_Click_Error

  dlgOpen.Filter = "AlmeZo Connect File *.S19 | *.S19"
  dlgOpen.DefaultExt = "*.S19"
  dlgOpen.Title = "Open AlmeZo Firmware File"
  dlgOpen.ShowDialog()
  filename = dlgOpen.FileName

  ' A cancelled dialog leaves an empty name, and a name without a directory separator is rejected too;
  ' either case disables the deploy frame.
  If filename <> "" And InStr(filename, IO.Path.DirectorySeparatorChar) > 0 Then
   FilenameLbl.Text = filename
   Frame2.Enabled = True
  Else
   Frame2.Enabled = False
   FilenameLbl.Text = ""
   Exit Sub
  End If

  Exit Sub

BrowseBtn_Click_Error:
  If Err.Number <> 32755 Then MsgBox(ErrorToString)
 End Sub

 Private Sub CloseBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CloseBtn.Click
  Me.Close()
 End Sub
 Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
  ConnectChk.CheckState = System.Windows.Forms.CheckState.Unchecked

  ' testmode is cleared again after the loop and in Catch, so it is False on every exit from this
  ' handler.
  testmode = True
  Dim commretval As Boolean
  Dim response As String
  '*************************************************************************
  '* Procedure Name: Command1_Click()
  '* Purpose:        Scans for AlmeZo attached to com ports
  '*                      Com1++
  '*                      Gets ready to poll selected AlmeZo
  '*************************************************************************
  Dim commPort_Renamed As Short

  Try


   CommPort = -1
   ConnectChk.CheckState = System.Windows.Forms.CheckState.Unchecked
   connected = 0

   ' Ports are tried in order 1 to 9; the first where CommPortSetup and the "AT" acknowledgement
   ' both return True wins, and later ports are not tried.
   For commPort_Renamed = 1 To 9
    commretval = CommPortSetup(commPort_Renamed)
    If commretval = True Then
     response = "AT"
     commretval = WaitForAck(response)
    End If

    If commretval = True Then
     connected = 1
     ConnectChk.CheckState = System.Windows.Forms.CheckState.Checked
     CommPort = commPort_Renamed
     GoTo coms_done
    Else
     connected = 0
     ConnectChk.CheckState = System.Windows.Forms.CheckState.Unchecked
    End If
   Next commPort_Renamed
coms_done:
   testmode = False

   If connected = 0 Then
    MsgBox("Could not connect to the AlmeZo device")
    Progress.Value = 0
   End If

  Catch ex As Exception
   testmode = False
   MsgBox("Scan for the AlmeZo device failed: " & ex.Message)
  End Try
 End Sub
 Private Sub ConnectChk_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ConnectChk.CheckStateChanged
  ' Any user click is reverted at once: connected 0 maps to Unchecked and 1 to Checked, so the box
  ' only mirrors the scan result.
  ConnectChk.CheckState = connected
 End Sub
 Private Sub DeployBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DeployBtn.Click
  Dim pos As Short
  Dim ctr As Object
  Dim nextport As Short, updateport As Short, textline As String
  Dim data_Renamed As String
  Dim calcchecksum As String, retchecksum As String
  Dim retcode As Boolean
  Dim response As String
  '*************************************************************************
  '* Purpose:        Deploy firmware to AlmeZo
  '*************************************************************************

  Try

   If connected = 0 Then
    MsgBox("Please connect to the AlmeZo device before deploying firmware data")
    Exit Sub
   End If

   nextport = FreeFile()
   FileOpen(nextport, "firmware.log", OpenMode.Output)

   ' This FreeFile call returns a different number than nextport because the log is already open.
   updateport = FreeFile()
   FileOpen(updateport, FilenameLbl.Text, OpenMode.Input)

   'count the lines in the update file
   pos = 0
   ' An empty file makes LineInput throw here, and the Catch then ends the deploy.
   Do
    ' The first pass only counts lines for the progress bar; a 120-line file sets Maximum to 120.
    pos = pos + 1
    textline = LineInput(updateport)
   Loop Until EOF(updateport)

   FileClose(updateport)

   PrintLine(nextport, "Counted file")
   Progress.Minimum = 0
   Progress.Value = 0
   Progress.Maximum = pos

   response = "BL"
   retcode = WaitForAck(response)
   ' Nothing is sent unless the device acknowledges "BL"; on failure the update file is already
   ' closed, so only the log needs closing.
   If retcode <> True Then
    MsgBox("AlmeZo not ready")
    PrintLine(nextport, "Abort process, device not ready")
    FileClose(nextport)
    Exit Sub
   End If


   ' The file is reopened so the sending pass starts again from the first line.
   updateport = FreeFile()
   FileOpen(updateport, FilenameLbl.Text, OpenMode.Input)


   pos = 0
   Do
    pos = pos + 1
    textline = LineInput(updateport)
    Progress.Value = pos

    ' Lines shorter than 6 characters or of another record type leave this loop without sending;
    ' otherwise the same line is resent until the checksums match.
    Do ' until lines match
     PrintLine(nextport, "Inspecting line " & pos)
     If Len(textline) < 6 Then Exit Do
     If Microsoft.VisualBasic.Left(textline, 2) <> "S1" And _
        Microsoft.VisualBasic.Left(textline, 2) <> "s1" And _
        Microsoft.VisualBasic.Left(textline, 2) <> "S9" And _
        Microsoft.VisualBasic.Left(textline, 2) <> "s9" Then Exit Do

     data_Renamed = prepareLineToSend(textline)
     PrintLine(nextport, textline)
     PrintLine(nextport, data_Renamed)

     retchecksum = WaitForChecksum(data_Renamed)
     calcchecksum = extractChecksum(textline)
     PrintLine(nextport, "Checksum from line=" & calcchecksum & "(" & Asc(calcchecksum) & ")")
     PrintLine(nextport, "Checksum from Almezo=" & retchecksum & "(" & Asc(retchecksum) & ")")

    Loop Until retchecksum = calcchecksum

    ' Pumps window messages between records so the progress bar repaints and the form stays
    ' responsive.
    For ctr = 1 To 1000
     System.Windows.Forms.Application.DoEvents()
    Next ctr

   Loop Until EOF(updateport)


   FileClose(updateport)
   PrintLine(nextport, "Firmware deploy completed successfully")
   FileClose(nextport)

   ' The port is closed only on success; the Catch path leaves it as it is.
   mainWindow.MSComm1.PortOpen = False
   MsgBox("Firmware deployment successful")
  Catch ex As Exception
   ' Any handle number FreeFile has assigned is closed before the error is shown.
   If updateport > 0 Then FileClose(updateport)
   If nextport > 0 Then FileClose(nextport)
   MsgBox("Firmware deployment failed: " & ex.Message)
  End Try
 End Sub

 ''' <summary>
 ''' Keeps the record type as text and converts each following hex pair to one character; "S105"
 ''' becomes "S1" &amp; Chr(5). With an odd length the final single digit is used as both digits, so
 ''' "5" becomes Chr(85).
 ''' </summary>
 Public Function prepareLineToSend(ByRef text_Renamed As String) As String
  Dim data_Renamed As Object
  Dim ctr As Short
  data_Renamed = Microsoft.VisualBasic.Left(text_Renamed, 2)
  For ctr = 3 To Len(text_Renamed) Step 2
   data_Renamed = data_Renamed & getHexFromText(Mid(text_Renamed, ctr, 2))
  Next ctr
  prepareLineToSend = data_Renamed
 End Function
 Public Function getHexFromText(ByRef hex_Renamed As String) As String
  Dim hexvalue As Short
  Dim f As String
  Dim s As String
  f = Microsoft.VisualBasic.Right(hex_Renamed, 1)
  s = Microsoft.VisualBasic.Left(hex_Renamed, 1)

  ' The first character is the high nibble and the second the low one: "A7" gives 7 + 10*16 = 167,
  ' returned as Chr(167).
  hexvalue = getIntFromHex(f) + (getIntFromHex(s) * 16.0)
  getHexFromText = Chr(hexvalue)

 End Function
 Public Function getIntFromHex(ByRef c As String) As Short

  ' Val handles 1 to 9; Val gives 0 for letters and "0", so those fall to the inner Select. Any
  ' other character matches nothing and returns 0.
  Select Case Val(c)
   Case 1, 2, 3, 4, 5, 6, 7, 8, 9
    getIntFromHex = Val(c)
   Case Else
    Select Case c
     Case "0"
      getIntFromHex = 0
     Case "A", "a"
      getIntFromHex = 10
     Case "B", "b"
      getIntFromHex = 11
     Case "C", "c"
      getIntFromHex = 12
     Case "D", "d"
      getIntFromHex = 13
     Case "E", "e"
      getIntFromHex = 14
     Case "F", "f"
      getIntFromHex = 15
    End Select
  End Select
 End Function
 Public Function extractChecksum(ByRef linedata As String) As String
  Dim c As String
  ' The record's checksum is its last two hex digits, so a line ending in "A7" yields Chr(167) for
  ' comparison with the device's reply.
  c = Microsoft.VisualBasic.Right(linedata, 2)
  c = getHexFromText(c)
  extractChecksum = c
 End Function
 Private Sub Firmware_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
  ' Deploying stays disabled until BrowseBtn accepts a file.
  Frame2.Enabled = False
  FilenameLbl.Text = ""
  centralise(Me)
 End Sub
 Private Sub Firmware_FormClosing(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

  ' Cancel is read and written back unchanged, so closing is never cancelled; the only effect is
  ' showing mainWindow.SSTab1 again.
  Dim Cancel As Boolean = eventArgs.Cancel
  Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
  mainWindow.SSTab1.Show()
  eventArgs.Cancel = Cancel
 End Sub
End Class
