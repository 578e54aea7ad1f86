Imports EvmeDor.My

Public Class CalendarTests
    <Fact>
    Public Sub ASavedCalendarFileOpensAgainAsItWasSaved()
        WithMainMenu(Sub(menu)
                         Click(menu, "btnCalendar")
                         Dim main = MyProject.Forms.mainWindow
                         Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".SPD")
                         main.PatternLabelTxt(2).Text = "Lights"
                         patternAllocations(3, 5, 1) = 2
                         Dim firstYear = main.YearCbo.Items(0)
                         save(file)
                         main.PatternLabelTxt(2).Text = ""
                         patternAllocations(3, 5, 1) = 0
                         main.YearCbo.Items(0) = "1999"
                         Assert.Empty(ClickAnswering(Sub() main.LoadFile(file)))
                         Assert.Equal("Lights", main.PatternLabelTxt(2).Text)
                         Assert.Equal(2S, patternAllocations(3, 5, 1))
                         Assert.Equal(firstYear, main.YearCbo.Items(0))
                     End Sub)
    End Sub
End Class
