''' <summary>
''' Help window where each tab's list box has its own handler that fills lblhelptitle and Txtinfo
''' for the picked topic. Topics are matched by list position, not by item text, so the Items lists
''' in the designer and the index tests here must be kept in step. Clicking the item that is already
''' selected raises no SelectedIndexChanged. After viewing a topic from another tab, clicking the
''' same item again does not bring its text back; a different item must be picked first.
''' </summary>
Public Class Frmhelp

    ''' <summary>
    ''' In the designer list, index 0 is "Switching Pattern" (the item text ends with a tab
    ''' character), index 1 is "    Description" and index 2 is "Navigation".
    ''' </summary>
    Private Sub LstDef_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstDef.SelectedIndexChanged
        ' Runs first so that the SP1001 pictures and the opening placeholder label are hidden
        ' before the new text is shown.
        clearimages()
        ' The tests run in the order 4, 1, 2, 5, 3, 0. SelectedIndex does not change between them,
        ' so a value such as 2 fails the first two tests and stops at the third. Reordering the
        ' branches changes nothing as long as no index is tested twice.
        If (LstDef.SelectedIndex = 4) Then
            ' ToUpper turns the typed "Calendar Button" into "CALENDAR BUTTON", so the case used
            ' in the literal never reaches the screen; only the spelling does.
            lblhelptitle.Text = Space(10) & "Calendar Button".ToUpper
            ' Assigning Text replaces the whole content of Txtinfo rather than adding to it, so
            ' nothing from the topic shown before, on this tab or another, stays below the new
            ' text.
            Txtinfo.Text = vbCrLf & " This button displays the Calendar page"
        ElseIf (LstDef.SelectedIndex = 1) Then
            ' Every title follows this pattern: Space(10) & "Description".ToUpper gives ten spaces
            ' then "DESCRIPTION". lblhelptitle is AutoSize, so the padding widens the label rather
            ' than being cut off.
            lblhelptitle.Text = Space(10) & "Description".ToUpper
            ' The leading vbCrLf leaves a blank first line in the multiline text box. Every other
            ' line break is written out with vbCrLf, so the layout shown is exactly what is built
            ' here.
            Txtinfo.Text = vbCrLf & " This is a friendly name that relates to a switching pattern for " & vbCrLf _
                            & " reference on the Calendar page." & vbCrLf & vbCrLf _
                            & " It should be a maximum of 12 letters" & vbCrLf & vbCrLf _
                            & " E.g. Sports Day"
        ElseIf (LstDef.SelectedIndex = 2) Then
            ' This title is the same as the Navigation title in the LstAlloc handler, so the title
            ' alone does not tell the reader which tab the text comes from.
            lblhelptitle.Text = Space(10) & "Navigation".ToUpper
            ' The two bullets repeat the wording of the Help button and Main Menu topics further
            ' down this handler. There is no shared string, so editing one of those texts leaves
            ' this copy as it was.
            Txtinfo.Text = vbCrLf & "* Help button" & vbCrLf _
                            & " Displays the help information on the Definition page" & vbCrLf & vbCrLf _
                            & "* Main Menu button" & vbCrLf & "Displays the main menu of the program"
        ElseIf (LstDef.SelectedIndex = 5) Then
            ' Its text is the same sentence as the first bullet of the Navigation topic above.
            lblhelptitle.Text = Space(10) & "Help button".ToUpper
            ' A single line after the blank first line, built the same way as the other short
            ' topics in this handler.
            Txtinfo.Text = vbCrLf & " Displays the help information on the Definition page"

        ElseIf (LstDef.SelectedIndex = 3) Then
            ' The title reads "MAIN MENU" while the matching Navigation bullet says "Main Menu
            ' button"; the two are separate literals.
            lblhelptitle.Text = Space(10) & "Main Menu".ToUpper
            ' Differs from the Navigation bullet text only by the leading space, which shifts this
            ' line one column to the right.
            Txtinfo.Text = vbCrLf & " Displays the main menu of the program"

        ElseIf (LstDef.SelectedIndex = 0) Then
            ' The list item reads "Switching Pattern" with a tab, while the title says "Switching
            ' Patterns". Titles are typed separately from list items, so renaming one does not
            ' rename the other.
            lblhelptitle.Text = Space(10) & "Switching Patterns".ToUpper
            ' One long expression joined with & and carried over several source lines by the
            ' trailing underscore. The line breaks come only from the vbCrLf pieces, not from
            ' where the source lines end. Space(5) indents the two "* " headings five columns,
            ' while the body lines start with a single space.
            Txtinfo.Text = vbCrLf & Space(5) & "* What is a Switching Pattern?" & vbCrLf & " A switching pattern is a series of on and off events that" & vbCrLf & _
                            " can happen on any one day. Using the software it is possible to" & vbCrLf & _
                            " define up to eight different switching patterns, each with 5 on," & vbCrLf & _
                            " and their associated, off events. Once defined any individual" & vbCrLf & _
                            " switching pattern can be assigned to any day in the calendar" & vbCrLf & _
                            " enabling switching data to be configured quickly with less risk of" & vbCrLf & _
                            " errors." & vbCrLf & vbCrLf & Space(5) & "* Switching pattern definition (Description) " & vbCrLf & " Start by giving the switching pattern a friendly name. This will" & vbCrLf & _
                            " be used later as a reminder of what each switching pattern" & vbCrLf & _
                            " represents."
        End If
    End Sub
    ''' <summary>
    ''' Hides the four SP1001 pictures and Lblhelps. Nothing in this form makes Lblhelps visible
    ''' again, so the "Select from the Tabs..." placeholder is gone for good after the first topic
    ''' is picked.
    ''' </summary>
    Sub clearimages()
        ' Each list handler calls this before filling the panel, and only the SP1001 branch turns
        ' these pictures on. Hiding all four here on every pick is what keeps them from lying over
        ' any other topic's text.
        Picerror1.Visible = False
        Picerror2.Visible = False
        Noerror1.Visible = False
        ' Frmhelp_Load hides the same four controls. A fifth SP1001 picture would have to be added
        ' here, in Load and in the SP1001 branch to behave like these.
        okerror1.Visible = False
        ' Frmhelp_Load does not hide Lblhelps, so the placeholder is the only content of the right
        ' panel until a list item is selected.
        Lblhelps.Visible = False
    End Sub
    ''' <summary>
    ''' Mapping: 0 Calendar, 1 Clear Calendar, 2 Clear Selected, 3 Cancel Selection, 4 Date
    ''' Selection, 5 Legend/Patterns, 6 Navigation. The branches test 5 before 4, which makes no
    ''' difference because each index matches only one ElseIf.
    ''' </summary>
    Private Sub LstAlloc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstAlloc.SelectedIndexChanged
        ' Called before the branch so the SP1001 pictures go away when the pick is on this tab,
        ' which never shows them itself.
        clearimages()
        ' SelectedIndex is -1 when the list has no selection. No branch matches, so only
        ' clearimages runs and the previous title and text stay on screen. The same holds in every
        ' handler here.
        If (LstAlloc.SelectedIndex = 0) Then
            ' This is the only title padded with Space(15) instead of Space(10): fifteen spaces
            ' then "CALENDAR". It starts five columns further right than every other title.
            lblhelptitle.Text = Space(15) & "Calendar".ToUpper
            ' Two "* " headings indented by Space(5), each followed by its body lines. The vbCrLf
            ' & vbCrLf before the second heading leaves one empty line between the two parts.
            Txtinfo.Text = vbCrLf & Space(5) & "* How to Select a date/dates" & vbCrLf & " To select a date, use your mouse to click on the date or drag" & vbCrLf & _
                           " across the calendar to select multiple dates." & vbCrLf & vbCrLf & Space(5) & "* How to Deselect a date/dates" & vbCrLf & " To deselect a date, just click it again or if you have Allocated a " & vbCrLf & _
                           " date to a pattern, then you have to click the Clear Selected " & vbCrLf & " button"
        ElseIf (LstAlloc.SelectedIndex = 1) Then
            ' After ten spaces the title reads "CLEAR CALENDAR BUTTON".
            lblhelptitle.Text = Space(10) & "Clear Calendar Button".ToUpper
            ' Space(4) & "** Please Note:".ToUpper gives four spaces then "** PLEASE NOTE:".
            ' ToUpper changes only the letters, so the asterisks and colon stay. Space(6) puts
            ' "patterns" six columns in, as the continuation of note 2.
            Txtinfo.Text = vbCrLf & " This button Clears the whole Calendar and resets the year to" & vbCrLf & " the current year" & vbCrLf & vbCrLf & _
                           Space(5) & "* Undo Clear Calendar" & vbCrLf & " You can undo the Clear Calendar by Selecting Undo Clear" & vbCrLf & " Calendar from the Edit Menu or by using CTRL + Z on your" & vbCrLf & _
                           " keyboard" & vbCrLf & vbCrLf & Space(4) & "** Please Note:".ToUpper & vbCrLf & _
                           " 1: You can only undo the last Clear Calendar you did" & vbCrLf & " 2: The clear calendar button does not clear the switching" & vbCrLf & _
                           Space(6) & "patterns"
        ElseIf (LstAlloc.SelectedIndex = 2) Then
            ' This title names both Clear Selected and Cancel Selection, while index 3 has a
            ' Cancel Selection title of its own. What tells the two topics apart is their text.
            lblhelptitle.Text = Space(10) & "Clear Selected/Cancel Selection ".ToUpper
            ' One line. Unlike the index 3 text, it says nothing about the switching patterns.
            Txtinfo.Text = vbCrLf & " This button returns all selected cells to unallocated."

        ElseIf (LstAlloc.SelectedIndex = 3) Then
            ' After ten spaces the title reads "CANCEL SELECTION BUTTON".
            lblhelptitle.Text = Space(10) & "Cancel Selection Button".ToUpper
            ' A single long line with no vbCrLf after the blank first line, so any further
            ' breaking on screen is left to the text box's own settings.
            Txtinfo.Text = vbCrLf & " This button returns all cells to unallocated. This does not clear the switching patterns.."

        ElseIf (LstAlloc.SelectedIndex = 5) Then
            lblhelptitle.Text = Space(10) & "Patterns and Legends".ToUpper
            ' Two lines: the first breaks after "patterns and", and the second finishes the
            ' sentence.
            Txtinfo.Text = vbCrLf & " The switching patterns are represented by the patterns and" & vbCrLf & " their friendly names are displayed in the legends"

        ElseIf (LstAlloc.SelectedIndex = 4) Then
            ' After ten spaces the title reads "DATE SELECTION".
            lblhelptitle.Text = Space(10) & "Date Selection".ToUpper
            ' Steps "1." and "2." start at column 0, while the opening line starts with a space
            ' and the heading with Space(5).
            Txtinfo.Text = vbCrLf & " One of the most useful tools is the selection rule. This allows blocks of dates to be edited quickly." & vbCrLf & vbCrLf _
                           & Space(5) & "* How to use the Selection rule" & vbCrLf & "1. In the selection rule drop down box choose which day, or groups of days to edit." & vbCrLf & vbCrLf & _
                           "2. Now select the start and finish of a block of dates."
        ElseIf (LstAlloc.SelectedIndex = 6) Then
            ' Same title as the Navigation topic on the Definition tab, but the text differs: it
            ' lists the buttons reached from this page.
            lblhelptitle.Text = Space(10) & "Navigation".ToUpper
            ' Each button name is a "* " line followed by a one-line description, with a blank
            ' line between entries. Only the first bullet has a leading space.
            Txtinfo.Text = vbCrLf & " * GSM button " & vbCrLf & "Displays the GSM deployment page." & vbCrLf & vbCrLf & "* Switching Pattern Button" & vbCrLf & "Displays the definition page." & vbCrLf & vbCrLf & "* AlmeZo button" & vbCrLf & "Displays the AlmeZo deployment page."
        End If
    End Sub

    ''' <summary>
    ''' Sixteen items, one branch per index from 0 to 15. Indented items such as "   Connecting
    ''' AlmeZo" are sub-topics only in how they look. They take up an index like any other item, so
    ''' inserting an item shifts every later branch.
    ''' </summary>
    Private Sub LstSim_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstSim.SelectedIndexChanged
        ' The same first step as every other list handler: the SP1001 pictures and the placeholder
        ' are hidden before any text changes.
        clearimages()
        ' These tests drop the parentheses that the other handlers use; the comparison works the
        ' same way.
        If LstSim.SelectedIndex = 0 Then
            lblhelptitle.Text = Space(10) & "AlmeZo Deployment".ToUpper
            ' Two lines. The second starts at column 0 with "(COMM)".
            Txtinfo.Text = vbCrLf & " The ALMEZO communicates with your PC through a free serial" & vbCrLf & "(COMM) port. This can be a native port on the host computer or a Serial/USB adaptor."
        ElseIf LstSim.SelectedIndex = 1 Then
            lblhelptitle.Text = Space(10) & "Connecting AlmeZo".ToUpper
            ' Each step number sits at column 0 and its continuation is indented. "D type plug."
            ' follows Space(5), while the two later continuations land at six columns because
            ' their strings begin with a space.
            Txtinfo.Text = vbCrLf & "1: Connect the supplied lead to the serial port using the 9 pin" & vbCrLf _
                           & Space(5) & "D type plug." & vbCrLf & vbCrLf & "2: The other end of the lead plugs directly into the data port on " & vbCrLf _
                           & Space(5) & " the side of the ALMEZO." & vbCrLf & vbCrLf & "3: Energise the ALMEZO by holding the power button for more" & vbCrLf _
                           & Space(5) & " than 3 seconds."
        ElseIf LstSim.SelectedIndex = 2 Then
            lblhelptitle.Text = Space(10) & "Scan And Connect".ToUpper
            ' Two "* " headings, Automatic and Manual, each with one long body line. The closing
            ' paragraph begins with a space and the bodies do not.
            Txtinfo.Text = vbCrLf & Space(5) & "* Automatic" & vbCrLf & "Clicking  the 'Scan And Connect'  button will scan for the ALMEZO on ports 1 to 9. When it Is found a tick will appear in the OK box." & vbCrLf & vbCrLf _
                           & Space(5) & "* Manual" & vbCrLf & "If the port to which the ALMEZO is connected to is known, it can be entered manually if preferred. Then Click 'Scan And Connect' button" & vbCrLf & vbCrLf & " The 'Scan And Connect' button also displays all the files in each slot of the AlmeZo"

        ElseIf LstSim.SelectedIndex = 3 Then
            ' "file Details".ToUpper gives "FILE DETAILS", so the lower-case f in the literal
            ' never shows.
            lblhelptitle.Text = Space(10) & "file Details".ToUpper
            ' Space(3) indents the two File name body lines by three columns. The File slot body
            ' lines that follow have no indent.
            Txtinfo.Text = vbCrLf & Space(5) & "* File name" & vbCrLf & Space(3) & "Focusing on the File Details box, a descriptive name (up to 12 characters) be defined." & vbCrLf & Space(3) & "This is not related to the saved filename but a name that will accompany the uploaded file." & vbCrLf & vbCrLf _
                           & Space(5) & "* File slot" & vbCrLf & "The ALMEZO has eight or sixteen file slots (dependant upon model), each capable of storing a 2 year calander." & vbCrLf & "They are numbered 1 to 8 (16). Enter the number of the chosen file slot." & vbCrLf & vbCrLf & "Please note that if the file slot chosen is already occupied then this file will be overwritten."

        ElseIf LstSim.SelectedIndex = 4 Then
            ' After ten spaces the title reads "DATE AND TIME DIALOG BOX".
            lblhelptitle.Text = Space(10) & "Date And Time Dialog box".ToUpper
            ' One heading, then two paragraphs separated by a blank line.
            Txtinfo.Text = vbCrLf & Space(5) & "* Synchronising the time." & vbCrLf & "An important feature of the ALMEZO Connect software is that it will update the real time clock of the ALMEZO as it uploads the file from the computer. " & vbCrLf & vbCrLf & "Because of this, a dialogue box now appears displaying the current time according to the PC. This time can be accepted or adjusted as necessary."

        ElseIf LstSim.SelectedIndex = 5 Then
            ' After ten spaces the title reads "DEPLOY".
            lblhelptitle.Text = Space(10) & "Deploy".ToUpper
            ' Two sentences, each starting with a space, with a blank line between them.
            Txtinfo.Text = vbCrLf & " Sends the calendar file to the AlmeZo memory slot." & vbCrLf & vbCrLf & " This button will only be enabled after entering a file name."

        ElseIf LstSim.SelectedIndex = 6 Then
            ' After ten spaces the title reads "EXISTING FILES".
            lblhelptitle.Text = Space(10) & "Existing files".ToUpper
            ' An opening line, then "Date And Time" and "File Name" headings. Each heading is
            ' indented by Space(5) and followed by one body line.
            Txtinfo.Text = vbCrLf & " Displays details of all files on the AlmeZo" & vbCrLf & vbCrLf & Space(5) & "* Date And Time" & vbCrLf & "This displays the Date and time when each file on the AlmeZo was created" & vbCrLf & vbCrLf & Space(5) & "* File Name" & vbCrLf & "This shows the file names of all the files on the AlmeZo"

        ElseIf LstSim.SelectedIndex = 7 Then
            ' Only the first part is upper-cased: "Refresh button".ToUpper & " - existing file"
            ' gives "REFRESH BUTTON - existing file".
            lblhelptitle.Text = Space(10) & "Refresh button".ToUpper & " - existing file"
            ' One line after the blank first line.
            Txtinfo.Text = vbCrLf & " This refreshes the files in the AlmeZo memory slots"

        ElseIf LstSim.SelectedIndex = 8 Then
            ' Indices 8 to 15 all build their titles from the same upper-cased device name
            ' followed by a mixed-case suffix. The suffix is the only part that tells these topics
            ' apart.
            lblhelptitle.Text = Space(10) & "AlmeZo".ToUpper & " - calendar file transfer device"
            ' Space(1) is the only gap between "to be" and "uploaded", which sit in separate
            ' literals. Without it the two words would run together.
            Txtinfo.Text = vbCrLf & " The ALMEZO is a hand held transfer device enabling switching data generated by the ALMEZO Connect software, to be" & Space(1) & "uploaded to the Lormenex Smart Pulsa school patrol warning signal."

        ElseIf LstSim.SelectedIndex = 9 Then
            lblhelptitle.Text = Space(10) & "AlmeZo".ToUpper & " -To Switch on"
            ' " Enter ".ToUpper keeps both of its spaces and gives " ENTER ". The last line
            ' therefore reads "Press ENTER  to continue.", with two spaces before "to" because "
            ' to continue." adds its own.
            Txtinfo.Text = vbCrLf & " Press and hold the center button for approximately 3 seconds." & vbCrLf & vbCrLf & "If the time and date has not been set, or the battery has been refitted, the ALMEZO will ask you to enter the current time and date." & vbCrLf & " Simply use the up and down keys to adjust the hours. Press the centre button to move to minutes. Repeat for the date, month and year. Finally " & vbCrLf & vbCrLf & "Press" & " Enter ".ToUpper & " to continue."

        ElseIf LstSim.SelectedIndex = 10 Then
            lblhelptitle.Text = Space(10) & "AlmeZo".ToUpper & " - File Menu"
            ' Five paragraphs separated by vbCrLf & vbCrLf. Space(1) again joins "rapid" and
            ' "flashes", which are split across two literals.
            Txtinfo.Text = vbCrLf & " This lists the stored calendar files and allows the desired file to be selected for upload into the Smart Pulsa signal head." & vbCrLf & vbCrLf _
                           & "Use the up and down keys to select the required file then press select to enter the send menu. " & vbCrLf & vbCrLf & "Pressing select again will send the file to the nearest Smart Pulsa. " & vbCrLf & vbCrLf & "Communication with the Smart Pulsa will be confirmed by two rapid" & Space(1) & "flashes of the Smart Pulsa display arrays at the start of data transfer and again at the end of data transfer." & vbCrLf & vbCrLf & " Transfer confirmation will also be displayed on the ALMEZO."

        ElseIf LstSim.SelectedIndex = 11 Then
            lblhelptitle.Text = Space(10) & "AlmeZo".ToUpper & " - Menu"
            ' Four menu entries, each a Space(5) "* " heading, a body line and a blank line. The
            ' last entry, Exit, has no trailing blank line.
            Txtinfo.Text = vbCrLf & " The ALMEZO menu accesses various utilities relating to the ALMEZO handset." & vbCrLf & vbCrLf _
                            & Space(5) & "* Almezo Time." & vbCrLf & "Returns the current time and date registered with the ALMEZO." & vbCrLf & vbCrLf _
                           & Space(5) & "* Set Time." & vbCrLf & "Allows you to update the ALMEZO time if incorrect." & vbCrLf & vbCrLf _
                           & Space(5) & "* Battery Check." & vbCrLf & "Reports on the battery condition." & vbCrLf & vbCrLf _
                           & Space(5) & "* Exit" & vbCrLf & "Returns to the previous menu."
        ElseIf LstSim.SelectedIndex = 12 Then
            lblhelptitle.Text = Space(10) & "AlmeZo".ToUpper & " - Pulsa Menu"
            ' The longest text here. It opens with vbCrLf alone, then each menu entry is a
            ' Space(5) heading, its body and a blank line. Adding an entry means inserting a
            ' heading, a body and a vbCrLf & vbCrLf pair in the same pattern, at the place it
            ' should appear.
            Txtinfo.Text = vbCrLf _
                            & Space(5) & "* Get Pulsa Time." & vbCrLf & "Displays the real time clock values from the Smart Pulsa." & vbCrLf & vbCrLf _
                            & Space(5) & "* Set Pulsa Time" & vbCrLf & "Synchronises the Smart Pulsa time with the ALMEZO time." & vbCrLf & "** Please Note: - Ensure that the ALMEZO time is correct!" & vbCrLf & vbCrLf _
                            & Space(5) & "* Next Switch Time." & vbCrLf & "Interrogates the Smart Pulsa and returns the next switching time for that day. If the Smart Pulsa is ‘off ‘the next ‘switch on’ time will be displayed. If the Smart Pulsa is ‘on’ the next ‘switch off’ time will be displayed." & vbCrLf & vbCrLf & "If the ALMEZO displays ??:?? it means that there are no more instructions for that day. " & vbCrLf & vbCrLf _
                            & Space(5) & "* Active Filename." & vbCrLf & "Reports the name of the calendar file currently resident in the Smart Pulsa together with the date and time it was uploaded." & vbCrLf & vbCrLf _
                            & Space(5) & "* Pulsa On." & vbCrLf & "Manually activates the Smart Pulsa.  This option provides more options allowing the switching period to be automatically timed from 10 minutes to 60 minutes in 10 minute increments. When 00 minutes is selected the Smart Pulsa will stay on permanently until the next calendar event or until it is switched off with the Pulsa Off function." & vbCrLf & vbCrLf & _
                            Space(5) & "* Pulsa Off" & vbCrLf & "Sends a command to switch the Smart Pulsa off. If this happens while under calendar control the Pulsa will stay off until the next on event." & vbCrLf & vbCrLf _
                            & Space(5) & "* Range Check" & vbCrLf & "This allows you to check communication with the Smart Pulsa. It is used in conjunction with the Set Range option which allows you to adjust the communication sensitivity . This  may be required if there is more than one Smart Pulsa in close proximity. Selecting this option will cause all Smart Pulsa’s within range to flash for two cycles." & vbCrLf & vbCrLf _
                            & Space(5) & "* Set Range." & vbCrLf & "When uploading a calendar file to the Smart Pulsa," & Space(1) & "it important to ensure that you are addressing the correct unit. This especially so if there is more than one Smart Pulsa in close proximity. By selecting Set Range you can adjust the ALMEZO output power from LOW (up to 5m) to MED to HIGH (up to 10+ m). This enables the selected SMART PULSA to be brought into focus excluding all others." & vbCrLf & vbCrLf _
                            & Space(5) & "* Exit" & vbCrLf & "Returns to the previous menu."

        ElseIf LstSim.SelectedIndex = 13 Then
            lblhelptitle.Text = Space(10) & "AlmeZo".ToUpper & " - To Switch Off"
            ' One sentence after the blank first line.
            Txtinfo.Text = vbCrLf & " Press and hold the center button at any time for 3 seconds and you will be prompted to confirm ‘switch off’."

        ElseIf LstSim.SelectedIndex = 14 Then
            lblhelptitle.Text = Space(10) & "AlmeZo".ToUpper & " - Auto Switch off"
            ' One line after the blank first line.
            Txtinfo.Text = vbCrLf & " The ALMEZO will automatically switch off after 2 minutes if it is unused."

        ElseIf LstSim.SelectedIndex = 15 Then
            lblhelptitle.Text = Space(10) & "AlmeZo".ToUpper & " - Battery Change"
            ' A heading then one body line. Space(1) is the only separator between the two
            ' sentences joined here.
            Txtinfo.Text = vbCrLf & Space(5) & "* Battery Change." & vbCrLf & "A battery warning is given if the battery is low when the ALMEZO is switched on" & Space(1) & "to change the battery, slide the battery cover on the back of the ALMEZO down and replace with a 9 volt PP3 type battery."
        End If

    End Sub

    ''' <summary>
    ''' Error codes do not follow list position. There is no SP1004, so index 3 is SP1005, index 8
    ''' is SP10010, and index 21 is the combined "SP10023/SP10024" item. A new code has to be
    ''' inserted at the same position in both the designer list and this chain.
    ''' </summary>
    Private Sub LstError_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstError.SelectedIndexChanged
        ' This call has to come before the If block. The SP1001 branch turns the pictures on after
        ' it, so if the call came afterwards SP1001 would show no pictures.
        clearimages()
        ' Index 0 is the only error topic that does more than set the two texts.
        If (LstError.SelectedIndex = 0) Then
            ' "ERROR".ToUpper is already upper case, so it leaves the text unchanged. The title is
            ' ten spaces, "ERROR", " - " and the code, here giving "          ERROR - SP1001".
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP1001"
            ' Space(40) indents the "Message" and "Solution" headings. Every error topic uses the
            ' same layout, so the headings line up the same way whichever code is picked.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & "There are empty gaps between time settings.  Please correct them before continuing." & vbCrLf & vbCrLf & vbCrLf & _
                            Space(40) & "Solution" & vbCrLf & vbCrLf & "Enter patterns hour and min for both on and off and make sure you do not leave blank blocks in between times. "
            ' Only SP1001 shows the pictures. They are added to the panel before Txtinfo, which
            ' puts them above the text box in z-order. They sit over its lower part: y 245 to 354,
            ' inside a text box that spans y 33 to 400. The next selection in any list hides them
            ' again through clearimages.
            Picerror1.Visible = True
            ' Shown together with Picerror1. Load and clearimages hide this same set, so the four
            ' always appear and disappear as a group.
            Picerror2.Visible = True
            Noerror1.Visible = True
            okerror1.Visible = True

        ElseIf (LstError.SelectedIndex = 1) Then
            ' Every error title adds its code after " - ". The code, not the list position, is
            ' what the reader sees.
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP1002"
            ' The solution gives a worked pair of times: on 12:30 and off 13:00 is the order the
            ' message asks for, not on 13:00 and off 12:30.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " Some times are out of chronological order. Please correct them before continuing." & vbCrLf & vbCrLf & vbCrLf & _
                            Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure times are continuous e.g. On time: 12:30 to Off time 13:00" & vbCrLf _
                            & " and not On time: 13:00 to Off time 12:30."

        ElseIf (LstError.SelectedIndex = 2) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP1003"
            ' The solution asks for two-digit entries such as 02 or 05 in place of 2 or 5.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " Time is incomplete. Please correct before continuing.e.g.01 not 1" & vbCrLf & vbCrLf & vbCrLf & _
                            Space(40) & "Solution" & vbCrLf & vbCrLf & "Do not enter single numbers. Enter 02 or 05 not 2 or 5 "

        ElseIf (LstError.SelectedIndex = 3) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP1005"
            ' The example dates run from 11/02/08 to 11/03/08, a second date later than the first,
            ' as the message requires.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " The second date must be later than the first" & vbCrLf & vbCrLf & vbCrLf & _
                            Space(40) & "Solution" & vbCrLf & vbCrLf & "Eg. Enter 11/02/08 to 11/03/08 not 11/03/08 to 11/02/08 "
        ElseIf (LstError.SelectedIndex = 4) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP1006"
            ' The "4 yrs" range appears only in this text; nothing in this form reads a calendar
            ' range.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " This date selection is not within the available range" & vbCrLf & vbCrLf & vbCrLf & _
                            Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure you enter dates within the calendar (4 yrs) "
        ElseIf (LstError.SelectedIndex = 5) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP1007"
            ' The same solution sentence, with the date format DD/MM/YYYY and time format HH:MM,
            ' is repeated word for word for SP10013 and SP10014. Each copy must be edited
            ' separately.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " There is an error with your dates" & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure date is entered in correct format as specified. Date: DD/MM/YYYY Time: HH:MM"
        ElseIf (LstError.SelectedIndex = 6) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP1008"
            ' Space(1) plus the space that starts " Make sure" puts two spaces between the two
            ' message sentences.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & "  Could not connect to the AlmeZo device." & Space(1) & " Make sure device is switched on" & vbCrLf & vbCrLf & vbCrLf & _
                            Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure AlmeZo is on and check the connection to PC. If AlmeZo will not switch on then check battery"
        ElseIf (LstError.SelectedIndex = 7) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP1009"
            ' The solution matches the one for SP1008, except that the gap after "If" comes from
            ' Space(1) rather than a literal space. SP10016 repeats the same wording again.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " There was an error reading files from AlmeZo" & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure AlmeZo is on and check the connection to PC. If" & Space(1) & "AlmeZo will not switch on then check battery"
        ElseIf (LstError.SelectedIndex = 8) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10010"
            ' The slot range 1 to 16 is stated here as text only.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " Invalid file slot number" & vbCrLf & vbCrLf & vbCrLf & _
                            Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure the number is referencing to memory slots on the right 1 to 16. Please note: if an occupied slot is selected it will be overwritten."
        ElseIf (LstError.SelectedIndex = 9) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10011"
            ' The figure 732 appears in both the message and the solution. Changing the limit
            ' means changing both numbers in this string.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " There is a maximum of 732 dates which can be stored in a file." & Space(1) & "This number has been exceeded, please remove some dates." & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "The Pulsa can only store 2 yr calendar which is 732 days. Some dates will have to be deselected if it is exceeded. "
        ElseIf (LstError.SelectedIndex = 10) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10012"
            ' The solution explains that a deploy needs at least one date filled with a switching
            ' pattern.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " There are no dates selected." & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "You have to select at least one day and populated it with a switching pattern before you can deploy. If you do not select a date then you do not have a calendar. "
        ElseIf (LstError.SelectedIndex = 11) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10013"
            ' The same solution text as SP1007 and SP10014.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " The chosen date was invalid, please try again." & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure date is entered in correct format as specified. Date: DD/MM/YYYY Time: HH:MM"
        ElseIf (LstError.SelectedIndex = 12) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10014"
            ' The third copy of the date and time format solution.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " Please enter a valid date" & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure date is entered in correct format as specified. Date: DD/MM/YYYY Time: HH:MM"
        ElseIf (LstError.SelectedIndex = 13) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10015"
            ' The 12-letter limit matches the one given in the Description topic on the Definition
            ' tab. Both are plain text.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " A filename is needed." & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "Every calendar deployed needs a name ( max of 12 letters)"
        ElseIf (LstError.SelectedIndex = 14) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10016"
            ' The same solution text as SP1008.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " There was no reponse from the AlmeZo. Please make sure it is switched on" & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure AlmeZo is on and check the connection to PC. If AlmeZo will not switch on then check battery"
        ElseIf (LstError.SelectedIndex = 15) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10017"
            ' Adds a retry note for modem connections to the shared connection solution.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " There was an error sending the data" & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "Make sure AlmeZo is on and check the connection to PC. If AlmeZo will not switch on then check battery and try again. If the connection is through the modem, the Pulsa might have lost the phone signal so you have to try again."
        ElseIf (LstError.SelectedIndex = 16) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10018"
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " Please Select a Telephone number before continuing" & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "You have to select a telephone number (Pulsa) to dial. If you have not entered one, click Amend to add one to the current location."
        ElseIf (LstError.SelectedIndex = 17) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10019"
            ' After the cause, a Space(1)-joined instruction line introduces a numbered list from
            ' 1 to 3, each item on its own line.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " There was no response from the Pulsa. Please try again." & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & "This could be because the Pulsa lost telephone signal or something on your PC interrupted the deployment." & vbCrLf & vbCrLf & "What to do next;" & Space(1) & "( try the next one if the one before does not work)" & vbCrLf & "1. Try sending the calendar again. " & vbCrLf & "2. Restart the program " & vbCrLf & "3. Restart your PC before trying again" & vbCrLf & vbCrLf & "If all these fall then check with you service provider about signal strength in the area."
        ElseIf (LstError.SelectedIndex = 18) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10020"
            ' The solution line begins with a space, as the message lines do.
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " Please select number of minutes." & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & " You have to select the number of minutes you want the Pulsa to run for. "
        ElseIf (LstError.SelectedIndex = 19) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10021"
            ' This topic uses a "Cause" heading where the others use "Solution".
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " Unable to communicate with Modem." & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Cause" & vbCrLf & vbCrLf & "This could be caused by one of the following." & vbCrLf & "* The modem is being used by another program" & vbCrLf & "* The modem has been disabled " & vbCrLf & "* The PC has no modem"
        ElseIf (LstError.SelectedIndex = 20) Then
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10022"
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " There was no record found." & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & " Filter for records in the database. "
        ElseIf (LstError.SelectedIndex = 21) Then
            ' The title reads "SP10023/ SP10024" with a space, while the list item has none. The
            ' two strings are kept separately.
            lblhelptitle.Text = Space(10) & "ERROR".ToUpper & " - SP10023/ SP10024"
            ' One message sentence covers both codes, joined by "Or".
            Txtinfo.Text = vbCrLf & Space(40) & "Message" & vbCrLf & vbCrLf & " You cannot duplicate Telephone numbers Or You cannot Duplicate Inventory numbers" & vbCrLf & vbCrLf & vbCrLf & _
                           Space(40) & "Solution" & vbCrLf & vbCrLf & " Every Telephone number and Inventory number has to be unique in the database."
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, these texts do not start with vbCrLf, so they begin on the first
    ''' line of the text box. Mapping: 0 Deployment, 1 Download, 2 Interrogation, 3 Locations, 4
    ''' Timer On, 5 Log.
    ''' </summary>
    Private Sub LstGsm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstGsm.SelectedIndexChanged
        ' The same opening step as the other handlers.
        clearimages()
        ' This handler mixes the parenthesised and plain forms of the test; both compare the same
        ' way.
        If (LstGsm.SelectedIndex = 0) Then
            lblhelptitle.Text = Space(10) & "Deployment".ToUpper
            ' Starts on the first line of the text box with two spaces, then the four steps, each
            ' after a blank line.
            Txtinfo.Text = "  Make sure you have populated your calendar or opened a saved one before you continue." & vbCrLf & vbCrLf & "1. Click GSM From the Allocation page" & vbCrLf & vbCrLf & "2. Select a location" & vbCrLf & vbCrLf & "3. Select the telephone numbers you want to deploy to (uncheck the dailing prefix if you do not need it)" & vbCrLf & vbCrLf & "4. Give the calendar a name and click deploy"
        ElseIf LstGsm.SelectedIndex = 1 Then
            lblhelptitle.Text = Space(10) & "Download".ToUpper
            ' Steps 1 to 3 and a closing line, each separated by vbCrLf & vbCrLf.
            Txtinfo.Text = "Download allows you to download a full calendar from a Pulsa" & vbCrLf & vbCrLf & "1. From the main menu click GSM interrogation" & vbCrLf & vbCrLf & "2. Select a location" & vbCrLf & vbCrLf & "3. Click the Download button (DL) by the telephone number (Pulsa) you want to download calendar from " & vbCrLf & vbCrLf & " When the progress bar is complete click yes to the message displayed to populate the calendar"
        ElseIf LstGsm.SelectedIndex = 2 Then
            lblhelptitle.Text = Space(10) & "Interrogation".ToUpper
            ' The first paragraph lists what interrogation returns. The steps follow the same
            ' three-step layout as Download.
            Txtinfo.Text = "Interrogation helps you get the Pulsas; firmware version, serial number, next switch time/date, end of calendar date, active file name , pulsa current time/date." & vbCrLf & vbCrLf & "1. From the main menu click GSM interrogation" & vbCrLf & vbCrLf & "2. Select a location" & vbCrLf & vbCrLf & "3. Click the interrogation button (INT) by the telephone number (Pulsa) you want to interrogate " & vbCrLf & vbCrLf & " A window pops up after about 5 seconds with all the interrogation information"
        ElseIf LstGsm.SelectedIndex = 3 Then
            lblhelptitle.Text = Space(10) & "Locations".ToUpper
            ' The longest GSM text: four Space(10) "* " headings for add, amend, delete and
            ' filter, each with numbered steps. Two blank lines come before each heading after the
            ' first.
            Txtinfo.Text = "You can add up to 8 Pulsas per location and each Pulsa needs a Data telephone number (for deployment, interrogation, setting timer and download) and a voice telephone number (for sending text messages)" & vbCrLf & vbCrLf & Space(10) & "* To add a Location" & vbCrLf & "1. Click New" & vbCrLf & vbCrLf & "2. Enter the details of the location (You have to enter at least a location name)" & vbCrLf & vbCrLf & "3. Click Add" & vbCrLf & vbCrLf & vbCrLf & Space(10) & "* To amend a Location" & vbCrLf & "1. Click Amend" & vbCrLf & vbCrLf & "2. Make your changes and click Save" & vbCrLf & vbCrLf & vbCrLf & Space(10) & "* To delete a Location" & vbCrLf & "1. Click Delete and follow the instructions" & vbCrLf & vbCrLf & vbCrLf & Space(10) & "* To filter a location or telephone number" & vbCrLf & "1. Enter the part or the whole name of the location/the whole telephone number" & vbCrLf & vbCrLf & "2. Click filter" & vbCrLf & vbCrLf & "3. Click clear filter if you want to see all locations"
        ElseIf LstGsm.SelectedIndex = 4 Then
            lblhelptitle.Text = Space(10) & "Timer On".ToUpper
            ' A Space(10) heading sits between the two opening lines and the steps.
            Txtinfo.Text = "This function helps you set how long you want the pulsa to be on for" & vbCrLf & "(from 1 to 90 minutes)" & vbCrLf & vbCrLf & Space(10) & "* To switch pulsa On" & vbCrLf & "1. Select Location" & vbCrLf & vbCrLf & "2. Select the Telephone numbers (Pulsas)" & vbCrLf & vbCrLf & "2. Select from the time list how long you want it on" & vbCrLf & vbCrLf & "3. Click Timer On"
        ElseIf LstGsm.SelectedIndex = 5 Then
            lblhelptitle.Text = Space(10) & "Log".ToUpper
            ' A single paragraph with no line breaks.
            Txtinfo.Text = "The Log keeps a record of all deployment, interrogations, time updates and download. The log also shows you a total time of all calls"
        End If
    End Sub

    ''' <summary>
    ''' Hides the SP1001 pictures, which the designer leaves visible, so the form opens with only
    ''' the placeholder label in the right panel. Lblhelps is left visible here.
    ''' </summary>
    Private Sub Frmhelp_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' clearimages is not called here because it would also hide Lblhelps, which has to stay
        ' visible as the placeholder until a topic is picked.
        Picerror1.Visible = False
        Picerror2.Visible = False
        Noerror1.Visible = False
        ' After Load the four pictures stay hidden until index 0 of LstError is selected.
        okerror1.Visible = False
    End Sub
End Class
