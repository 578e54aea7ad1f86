Imports EvmeDor.My

' The program started as My.Application starts it: the splash, then the MDI window with the main menu.
Public Class MainMenuTests
    <Fact>
    Public Sub StartingShowsTheMainMenuInTheMdiWindow()
        WithMainMenu(Sub(menu)
                         Assert.True(menu.Visible)
                         Assert.Same(MyProject.Forms.frmMDIParent, menu.MdiParent)
                         Assert.True(MyProject.Forms.frmMDIParent.IsMdiContainer)
                         Assert.False(MyProject.Forms.frmSplash.Visible)
                     End Sub)
    End Sub

    ''' <summary>
    ''' Each row pairs a button's control name with what its click should open: a form's type name,
    ''' or a message box's text, as ClickAnswering reports them.
    ''' </summary>
    <Theory>
    <InlineData("btnCalendar", "mainWindow")>
    <InlineData("BtnGsmloc", "mainWindow")>
    <InlineData("BtngsmInt", "A location has not been entered. Please click GSM locations to enter one.")>
    <InlineData("BtngsmLog", "FrmLog")>
    <InlineData("BtnModemSetup", "frmModemSetup")>
    <InlineData("BtnmenuHelp", "Frmhelp")>
    Public Sub EachButtonOpensItsScreen(button As String, screen As String)
        WithMainMenu(Sub(menu)
                         ' ClickAnswering closes each modal window as it opens, so a dialog cannot
                         ' hold up the click.
                         Dim opened = ClickAnswering(Sub() Click(menu, button))
                         ' With frmLoadStatus left out, exactly the one expected name must remain.
                         Assert.Equal({screen}, opened.Except({"frmLoadStatus"}))
                     End Sub)
    End Sub
End Class
