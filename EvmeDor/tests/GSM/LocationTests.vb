Imports EvmeDor.My

' The GSM Locations screen, opened from the main menu's GSM Locations button, on an empty database.
Public Class LocationTests
    ' Opens the screen and adds the named locations, the n-th with the data number 071n.
    Private Shared Sub WithLocations(test As Action(Of mainWindow), ParamArray names() As String)
        ' The n-th name is saved with data number "071" & n, so North gets 0711 and South gets
        ' 0712. The test then runs on the screen with the last one saved.
        WithMainMenu(Sub(menu)
                         Click(menu, "BtnGsmloc")
                         Dim main = MyProject.Forms.mainWindow
                         For i = 1 To names.Length
                             main.btnNew.PerformClick()
                             main.txtLocName.Text = names(i - 1)
                             main.mskTel1a.Text = "071" & i
                             main.btnSave.PerformClick()
                         Next
                         test(main)
                     End Sub)
    End Sub

    Private Shared Function Shown(main As mainWindow) As String
        ' Name, position and counter together, as in "North 1 of  {2}".
        Return main.txtLocName.Text & " " & main.txtpositionNo.Text & " " & main.lblNoOfrecords.Text
    End Function

    <Fact>
    Public Sub LocationsSavesANewLocationWithItsPulsas()
        WithLocations(Sub(main)
                          main.btnNew.PerformClick()
                          main.txtLocName.Text = "Northgate"
                          main.txtid1.Text = "P1"
                          main.mskTel1a.Text = "0712345678"
                          main.txtid2.Text = "P2"
                          main.mskTel2v.Text = "0712345679"
                          main.btnSave.PerformClick()
                          ' LoadDatabase reads the table again, so the fields can only match if
                          ' Save wrote them. ReadOnly on the name shows the screen is back to
                          ' browsing.
                          main.LoadDatabase()
                          Assert.Equal({"Northgate", "P1", "0712345678", "P2", "0712345679"}, {main.txtLocName.Text, main.txtid1.Text, main.mskTel1a.Text, main.txtid2.Text, main.mskTel2v.Text})
                          Assert.True(main.txtLocName.ReadOnly)
                      End Sub)
    End Sub

    <Fact>
    Public Sub TheNavigationButtonsMoveThroughTheLocationsAndTheCounterFollows()
        WithLocations(Sub(main)
                          ' Click looks the button up by name. First, Next, Back and Last move the
                          ' position and the counter follows.
                          Click(main, "btnFrecord") : Assert.Equal("North 1 of  {2}", Shown(main))
                          Click(main, "btnNext") : Assert.Equal("South 2 of  {2}", Shown(main))
                          Click(main, "btnBack") : Assert.Equal("North 1 of  {2}", Shown(main))
                          Click(main, "btnLrecord") : Assert.Equal("South 2 of  {2}", Shown(main))
                      End Sub, "North", "South")
    End Sub

    <Fact>
    Public Sub AmendUpdatesTheLoadedLocationRatherThanAddingOne()
        WithLocations(Sub(main)
                          main.btnAmend.PerformClick()
                          main.txtLocName.Text = "Northgate"
                          ' Amend saves over the loaded record, so the count stays at one with the
                          ' new name.
                          main.btnSave.PerformClick()
                          main.LoadDatabase()
                          Assert.Equal("Northgate 1 of  {1}", Shown(main))
                      End Sub, "North")
    End Sub

    <Fact>
    Public Sub DeleteAsksAndThenRemovesTheLoadedLocation()
        WithLocations(Sub(main)
                          ' South, the last one saved, is the loaded record. Delete asks first,
                          ' then confirms, and the screen falls back to North.
                          Assert.Equal({"Location South  will be Deleted do you want to continue?", "Location South  has been deleted successfully"},
                                       ClickAnswering(Sub() main.btnDelete.PerformClick()))
                          Assert.Equal("North 1 of  {1}", Shown(main))
                      End Sub, "North", "South")
    End Sub

    <Fact>
    Public Sub CancelAsksWhenAFieldHoldsTextAndGoesBackToBrowsing()
        WithLocations(Sub(main)
                          main.btnNew.PerformClick()
                          main.txtLocName.Text = "South"
                          ' Cancel with text in a field asks before it clears the entry. Once
                          ' answered, the screen returns to the first record, read-only.
                          Assert.Equal({"This action will clear any unsaved entry. Do you want to continue?"}, ClickAnswering(Sub() main.btnCancel.PerformClick()))
                          Assert.Equal("North 1 of  {1}", Shown(main))
                          Assert.True(main.txtLocName.ReadOnly)
                      End Sub, "North")
    End Sub

    <Fact>
    Public Sub TheFilterNarrowsTheLocationsAndClearBringsThemBack()
        WithLocations(Sub(main)
                          main.TxtSearchAll.Text = "0712"
                          ' Only South's number, 0712, contains the filter text. Button14 then
                          ' clears the filter and both locations return.
                          main.BtnSearchAll.PerformClick()
                          Assert.Equal("South 1 of  {1}", Shown(main))
                          main.Button14.PerformClick()
                          Assert.Equal("North 1 of  {2}", Shown(main))
                      End Sub, "North", "South")
    End Sub

    <Fact>
    Public Sub ANumberAnotherLocationHoldsIsRefusedAndHighlighted()
        WithLocations(Sub(main)
                          main.btnNew.PerformClick()
                          main.txtLocName.Text = "South"
                          ' 0711 already belongs to North, so using it in another box of a new
                          ' location is refused. The message names North, the box turns yellow and
                          ' the entry stays editable. A reload shows nothing was added.
                          main.mskTel3v.Text = "0711"
                          Assert.Equal({"You cannot duplicate telephone numbers." & vbCrLf & "Telephone Number: 0711 exists in Location: North"},
                                       ClickAnswering(Sub() main.btnSave.PerformClick()))
                          Assert.Equal(Drawing.Color.Yellow, main.mskTel3v.BackColor)
                          Assert.False(main.txtLocName.ReadOnly)
                          main.LoadDatabase()
                          Assert.Equal("North 1 of  {1}", Shown(main))
                      End Sub, "North")
    End Sub

    <Fact>
    Public Sub ALocationWithoutANameIsRefused()
        WithLocations(Sub(main)
                          main.btnNew.PerformClick()
                          main.mskTel1a.Text = "0711"
                          ' A number without a name is refused, and the empty table stays empty.
                          Assert.Equal({"You have to enter at least a location name."}, ClickAnswering(Sub() main.btnSave.PerformClick()))
                          main.LoadDatabase()
                          Assert.Equal("of  {0}", main.lblNoOfrecords.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub ANumberTypedTwiceTurnsYellowWhenItsBoxIsLeft()
        WithLocations(Sub(main)
                          main.btnNew.PerformClick()
                          main.mskTel1v.Text = "0711"
                          main.mskTel1a.Focus()
                          main.mskTel1a.Text = "0711"
                          ' Leaving mskTel1a, by moving focus to txtid2, checks it against the
                          ' other boxes of the same location. The repeated 0711 gives the message
                          ' and turns both boxes yellow.
                          Assert.Equal({"You cannot duplicate Telephone numbers. Please correct before continuing."}, ClickAnswering(Sub() main.txtid2.Focus()))
                          Assert.Equal({Drawing.Color.Yellow, Drawing.Color.Yellow}, {main.mskTel1a.BackColor, main.mskTel1v.BackColor})
                      End Sub)
    End Sub

    <Fact>
    Public Sub PrintLocationOffersThePrintDialogForTheLocationSheet()
        WithLocations(Sub(main)
                          Assert.Single(ClickAnswering(Sub() main.btnPrintloc.PerformClick()))
                          ' The dialog offered is wired to the location sheet document.
                          Assert.Same(main.Printlocdoc, main.PrintDialog1.Document)
                          ' The page is drawn on a bitmap, as Print would raise PrintPage, so that no printer is needed.
                          Dim page As New Drawing.Bitmap(850, 1100)
                          Dim g = Drawing.Graphics.FromImage(page)
                          g.Clear(Drawing.Color.White)
                          ' OnPrintPage is protected, so reflection raises PrintPage with a 650 ×
                          ' 900 margin area inside an 850 × 1100 page.
                          GetType(Drawing.Printing.PrintDocument).GetMethod("OnPrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.Printlocdoc,
                              {New Drawing.Printing.PrintPageEventArgs(g, New Drawing.Rectangle(100, 100, 650, 900), New Drawing.Rectangle(0, 0, 850, 1100), Nothing)})
                          ' Sampling every third pixel, 283 × 366 points, is enough to find
                          ' something the sheet drew darker than half brightness on the white
                          ' page.
                          Assert.True(Enumerable.Range(0, 850 \ 3).Any(Function(x) Enumerable.Range(0, 1100 \ 3).Any(Function(y) page.GetPixel(3 * x, 3 * y).GetBrightness() < 0.5)))
                      End Sub, "North")
    End Sub

    <Fact>
    Public Sub TheMainMenuButtonGoesBackToTheMainMenu()
        WithLocations(Sub(main)
                          ' The main menu button hides the locations window and shows FrmMenu.
                          Click(main, "btnMainloc")
                          Assert.True(MyProject.Forms.FrmMenu.Visible)
                          Assert.False(main.Visible)
                      End Sub)
    End Sub
End Class
