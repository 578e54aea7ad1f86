Imports EvmeDor.My

' The screens that keep the database, through the Jet stand-in, on an empty EvmeDorDB.mdb.
Public Class DatabaseTests
    ''' <summary>
    ''' Fills in a new device with fixed day and standby wattages and saves it. The form stores the
    ''' name in upper case, as the next test's check on TxtDname shows.
    ''' </summary>
    Private Shared Sub AddDevice(form As FrmDevices, name As String)
        form.btnNew.PerformClick()
        form.TxtDname.Text = name
        form.mskDwatts.Text = "6.0"
        form.mskSwatts.Text = "0.5"
        form.Btnsave.PerformClick()
    End Sub

    <Fact>
    Public Sub DevicesAddsAmendsAndDeletesADeviceAndRefreshesTheCalculator()
        OnOwnThread(Sub()
                        Dim form As New FrmDevices
                        form.Show()
                        ' listed is a function, so each call reads the calculator's device box
                        ' again. This is what shows that Save and Delete refresh FrmCalcKph. Each
                        ' row becomes "name watts standby".
                        Dim listed = Function() MyProject.Forms.FrmCalcKph.cboDevices.Items.Cast(Of DataRowView)().Select(Function(r) r("DeviceName") & " " & r("Watts") & " " & r("Swatts"))
                        AddDevice(form, "lamp")
                        Assert.Equal("LAMP", form.TxtDname.Text)
                        ' The record counter has the form "of  {n}": two spaces, then the count
                        ' inside literal braces.
                        Assert.Equal("of  {1}", form.lblNoOfrecords.Text)
                        Assert.Equal({"LAMP 6.0 0.5"}, listed())
                        form.BtnAmend.PerformClick()
                        form.mskDwatts.Text = "8.0"
                        form.Btnsave.PerformClick()
                        Assert.Equal({"LAMP 8.0 0.5"}, listed())
                        ' Delete asks for confirmation first, and ClickAnswering answers it.
                        ClickAnswering(Sub() form.Btndelete.PerformClick())
                        Assert.Empty(listed())
                        Assert.Equal("of  {0}", form.lblNoOfrecords.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ADeviceNameTakenTwiceIsRefused()
        OnOwnThread(Sub()
                        Dim form As New FrmDevices
                        form.Show()
                        AddDevice(form, "LAMP")
                        ' The second name differs only in case and is still refused, because names
                        ' are compared after the change to upper case. The counter stays at one.
                        Assert.Equal({"Device already exists. Please enter a different Device name"}, ClickAnswering(Sub() AddDevice(form, "lamp")))
                        Assert.Equal("of  {1}", form.lblNoOfrecords.Text)
                    End Sub)
    End Sub

    ' The log's date filter finds the call on the day picked and on no other; the row found is deleted.
    ' A call of over an hour counts whole in the total, and Delete All Logs empties the log.
    <Fact>
    Public Sub ACallIsLoggedShownInTheLogFoundByItsDayAndDeleted()
        OnOwnThread(Sub()
                        MyProject.Forms.mainWindow.txtfn.Text = "SUMMER"
                        ' A start 65 seconds ago gives a duration of 0 h 1 min 5 s. The grid shows
                        ' it unpadded as 0:1:5.
                        startTime = Now.AddSeconds(-65)
                        telno = "0712345678"
                        MyProject.Forms.mainWindow.recordlog()
                        Dim log = MyProject.Forms.FrmLog
                        log.Show()
                        Dim row = log.DataGridLog.Rows(0)
                        ' Cells 1, 3, 4 and 5 hold the call type, the file name typed into txtfn,
                        ' the duration and the number called.
                        Assert.Equal({"Deployment", "SUMMER", "0:1:5", "0712345678"}, {row.Cells(1).Value, row.Cells(3).Value, row.Cells(4).Value, row.Cells(5).Value})
                        ' Yesterday's date finds nothing and today's finds the one call, so the
                        ' filter matches on the day alone.
                        log.PickDate.Value = Today.AddDays(-1)
                        log.btnlogS2.PerformClick()
                        Assert.Equal("of  {0}", log.lblposition.Text)
                        log.PickDate.Value = Today
                        log.btnlogS2.PerformClick()
                        Assert.Equal("of  {1}", log.lblposition.Text)
                        ' The first row in the empty database gets ID 1, and the confirmation
                        ' names that ID.
                        Assert.Equal({"You are Deleting Log ID: 1 . Do you want continue?"}, ClickAnswering(Sub() log.btnlogDel.PerformClick()))
                        log.btnViewall.PerformClick()
                        Assert.Equal("of  {0}", log.lblposition.Text)
                        ' 3725 seconds is 1 h 2 min 5 s. The first call is already deleted, so the
                        ' total shows just this call, padded as 01:02:05.
                        startTime = Now.AddSeconds(-3725)
                        MyProject.Forms.mainWindow.recordlog()
                        log.btnViewall.PerformClick()
                        Assert.Equal("01:02:05", log.lbltotalDura.Text)
                        ' DeleteAllRecords is called directly, and View All then confirms the log
                        ' is empty.
                        log.DeleteAllRecords()
                        log.btnViewall.PerformClick()
                        Assert.Equal("of  {0}", log.lblposition.Text)
                    End Sub)
    End Sub
End Class
