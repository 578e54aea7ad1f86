''' <summary>
''' Shows the running and standby hours that CalculateKwph fills in, and the cost of those hours
''' for a device from the Device table at a tariff typed in pence per kWh.
''' </summary>
Public Class FrmCalcKph
    Dim sqlstr As String = " SELECT * FROM Device ORDER BY DeviceName ASC"
    Dim DeviceAdapter As New OleDb.OleDbDataAdapter(sqlstr, connection_String)
    Dim DeviceDT As New DataTable

    Private Sub FrmCalcKph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        startDevicesLoad()
    End Sub

    ''' <summary>
    ''' Refills the device list; FrmDevices calls this after each add, amend and delete.
    ''' </summary>
    Public Sub startDevicesLoad()
        DeviceDT.Clear()
        Try
            DeviceAdapter.Fill(DeviceDT)
            cboDevices.DisplayMember = "DeviceName"
            cboDevices.DataSource = DeviceDT
        Catch ex As Exception
            Recordbug("CalcKph Devices", ex.Message)
        End Try
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim device As DataRowView = cboDevices.SelectedItem
        If device Is Nothing Then
            MsgBox("Please select a device.") : Exit Sub
        End If
        Dim calc As New CalculateKwph
        Dim rate As Decimal = calc.DoConvTariff(Val(txtTariff.Text))
        Dim running As Decimal = calc.DoRunning_And_StandbyCost(Val(device("Watts")), CDec(lblcalhr.Text), rate)
        Dim standby As Decimal = calc.DoRunning_And_StandbyCost(Val(device("Swatts")), CDec(lblcalsby.Text), rate)
        lblCost.Text = "Cost :  running " & Format(running, "0.00") & ",  standby " & Format(standby, "0.00") & ",  total " & Format(running + standby, "0.00")
    End Sub

    Private Sub btnDevices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDevices.Click
        FrmDevices.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
