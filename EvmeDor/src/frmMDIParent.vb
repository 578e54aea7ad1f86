''' <summary>
''' MDI parent window: hosts the main menu and the main window, the menus, tool strip and status bar.
''' </summary>
Public Class frmMDIParent

    ''' <summary>
    ''' The steps run in this order: passwords first, then the main window's modem settings, then
    ''' the main menu. If either of the first two calls throws, OpenMainMenu is not reached from
    ''' here.
    ''' </summary>
    Private Sub frmMDIParent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadPasswords()
        mainWindow.LoadModem()
        OpenMainMenu()
    End Sub

    Private Sub frmMDIParent_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The hidden splash still owns the message loop, so the program is ended here.
        End
    End Sub

    ''' <summary>
    ''' The timer stops itself before opening the menu, so each Start of tOpenMenu opens the main
    ''' menu once and not on every interval.
    ''' </summary>
    Private Sub tOpenMenu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tOpenMenu.Tick
        tOpenMenu.Stop()
        OpenMainMenu()
    End Sub

    ''' <summary>
    ''' Forwards this form's label change to the main window's handler, passing this label as the
    ''' sender, so that handler sees lblModemRes from the parent.
    ''' </summary>
    Private Sub lblModemRes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblModemRes.TextChanged
        mainWindow.lblModemRes_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Applies the same Enabled value to each item in the order given. An empty item list changes
    ''' nothing.
    ''' </summary>
    Private Sub setEnabled(ByVal enabled As Boolean, ByVal ParamArray items() As ToolStripItem)
        For Each item As ToolStripItem In items
            item.Enabled = enabled
        Next
    End Sub

    ''' <summary>
    ''' The menu items and their tool strip buttons are switched together, so a menu entry and its
    ''' button never disagree.
    ''' </summary>
    Public Sub enableNewMenus()
        setEnabled(True, NewToolStripMenuItem, OpenToolStripMenuItem, NewToolStripButton, OpenToolStripButton)
    End Sub

    Public Sub disableNewMenus()
        setEnabled(False, NewToolStripMenuItem, OpenToolStripMenuItem, NewToolStripButton, OpenToolStripButton)
    End Sub

    ''' <summary>
    ''' disableSaveMenus below uses the same seven items. An item added to one list must be added to
    ''' the other, or it stays stuck in one state.
    ''' </summary>
    Public Sub endableSaveMenus()
        setEnabled(True, SaveToolStripMenuItem, SaveAsToolStripMenuItem, PrintToolStripMenuItem, PrintPreviewToolStripMenuItem, SaveToolStripButton, PrintToolStripButton, PrintPreviewToolStripButton)
    End Sub

    Public Sub disableSaveMenus()
        setEnabled(False, SaveToolStripMenuItem, SaveAsToolStripMenuItem, PrintToolStripMenuItem, PrintPreviewToolStripMenuItem, SaveToolStripButton, PrintToolStripButton, PrintPreviewToolStripButton)
    End Sub

    ''' <summary>
    ''' Shows or hides the tool strip and the menu items that work on the main window.
    ''' </summary>
    Private Sub showToolMenu(ByVal visible As Boolean)
        ' Hiding the ToolStrip hides all of its buttons at once, which is why the item list below
        ' holds only menu entries. Visible and Enabled are separate, so items the enable routines
        ' switched off stay disabled when shown again.
        ToolStrip.Visible = visible
        For Each item As ToolStripItem In New ToolStripItem() {EditMenu, NewToolStripMenuItem, OpenToolStripMenuItem, SaveToolStripMenuItem, SaveAsToolStripMenuItem, PrintToolStripMenuItem, PrintPreviewToolStripMenuItem, LocationsToolStripMenuItem}
            item.Visible = visible
        Next
    End Sub

    Public Sub hideToolMenu()
        showToolMenu(False)
    End Sub

    ''' <summary>
    ''' Only the menus and tool strip are hidden by hideToolMenu, so openMainform restores them
    ''' before showing the main window.
    ''' </summary>
    Public Sub openMainform()
        showToolMenu(True)
        ' MdiParent is set before Show, so the main window opens as a child inside this parent and
        ' not as a separate top-level window.
        mainWindow.MdiParent = Me
        mainWindow.Show()
    End Sub

    ''' <summary>
    ''' The New menu item calls NewCalendar directly, while the New tool strip button below goes
    ''' through mainWindow.NewToolStripButton_Click. The two paths can therefore behave differently.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        mainWindow.NewCalendar()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        mainWindow.AlmeZoFile()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        mainWindow.SaveCalendar()
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        mainWindow.SaveCalendarAs()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        mainWindow.PrintPage()
    End Sub

    ''' <summary>
    ''' One handler serves both the preview menu item and the preview button. The sender is passed
    ''' through unchanged, so the main window's handler may receive either kind of item.
    ''' </summary>
    Private Sub PrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click, PrintPreviewToolStripButton.Click
        mainWindow.PrintPreviewToolStripButton_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Exit is handled by the main window's own exit routine instead of closing this form. Ending
    ''' the program still goes through FormClosed if the parent closes.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        mainWindow.mnuExit_Click(sender, e)
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        mainWindow.UndoCalendar()
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click
        mainWindow.StatusbarToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub LocationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationsToolStripMenuItem.Click
        mainWindow.LocationsToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub LogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogToolStripMenuItem.Click
        mainWindow.LogToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        mainWindow.BackupToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub UpgradeFirmwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpgradeFirmwareToolStripMenuItem.Click
        mainWindow.mnuUpgradeFirmware_Click(sender, e)
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        mainWindow.ChangePasswordToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub AddUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddUserToolStripMenuItem.Click
        mainWindow.AddUserToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub AdminToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminToolStripMenuItem.Click
        mainWindow.mnuAdmin_Click(sender, e)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        mainWindow.mnuHelp3_Click(sender, e)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        mainWindow.mnuAbout_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Toolbar buttons whose main-window counterparts take sender and e forward them unchanged. The
    ''' Print button is the exception below.
    ''' </summary>
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        mainWindow.NewToolStripButton_Click(sender, e)
    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        mainWindow.OpenToolStripButton_Click(sender, e)
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        mainWindow.SaveToolStripButton_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The Print button calls PrintPage directly, the same call the Print menu item makes, so both
    ''' always print the same way.
    ''' </summary>
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        mainWindow.PrintPage()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        mainWindow.HelpToolStripButton_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The unnamed toolbar button is forwarded to the main window's handler of the same name.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        mainWindow.ToolStripButton1_Click(sender, e)
    End Sub
End Class
