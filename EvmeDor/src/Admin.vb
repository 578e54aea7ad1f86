' Manages a Windows Forms admin dialog for a user list. Entered usernames and passwords go into
' the parallel working arrays userscopy and pwdscopy. OK assigns these to users and pwds and calls
' savePasswords, while Cancel empties them. PwdRequiredChk mirrors the PasswordRequired flag each
' time the form is activated. Two other handlers open a new OleDb connection to a Jet database to
' update or insert Users rows, and close it in Finally whether or not the command succeeds.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility

Friend Class Admin
    Inherits System.Windows.Forms.Form
    Dim connStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;" _
 & "Data Source =C:\Program Files\Lormenex\Almezo Connect\EvmeDorDB.mdb;"
    Dim sqlstr As String = " SELECT * FROM Users"
    ''' <summary>
    ''' Built from the two fields above; the update handler later reuses it as the holder of its
    ''' UpdateCommand.
    ''' </summary>
    Dim UsersAdapter As New OleDbDataAdapter(sqlstr, connStr)
    Dim DeviceDT As DataTable = New DataTable()
    Dim thecurrencymanager As CurrencyManager
    Private cn As OleDbConnection = New OleDbConnection()
    Dim strg As String
    'new things for insert
    Dim cmd As New OleDbCommand()
    Dim icountr As Integer
    ''' <summary>
    ''' Values inserted by Button1_Click as the new row's UserName and Password.
    ''' </summary>
    Dim user As String = "masteruser"
    Dim password As String = "masterpwd"

    Private Sub AddCbt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AddCbt.Click
        Dim i As Short


        If Trim(UserTxt.Text) = "" Then
            MsgBox("Please enter a username")
            Exit Sub
        End If
        If Trim(PwdTxt.Text) = "" Then
            MsgBox("Please enter a password for this user")
            Exit Sub
        End If
        ' Slot 0 is never used as an entry; the lists start at index 1, so a list emptied by ReDim
        ' (0) has UBound 0 and this loop does not run.
        For i = 1 To UBound(userscopy)
            ' Both the stored and the typed names pass through convert1, so the comparison is made
            ' on converted values. A match replaces that user's password instead of adding a
            ' second entry.
            If convert1(UserTxt.Text) = userscopy(i) Then 'if the user already exists, just modify the pwd

                pwdscopy(i) = convert1(PwdTxt.Text)
                UserTxt.Text = ""
                PwdTxt.Text = ""
                Exit Sub

            End If
        Next i

        'add the new value to the end of the users and passwords arrays

        ReDim Preserve userscopy(UBound(userscopy) + 1)
        ' Sized from userscopy's new bound so both arrays stay parallel. For example, with UBound
        ' 2 both grow to 3 and the new pair lands at index 3.
        ReDim Preserve pwdscopy(UBound(userscopy))

        userscopy(UBound(userscopy)) = convert1(UserTxt.Text)
        pwdscopy(UBound(userscopy)) = convert1(PwdTxt.Text)

        For i = 1 To UBound(userscopy)
            Debug.Print(userscopy(i))
        Next i

        UserTxt.Text = ""
        PwdTxt.Text = ""

    End Sub

    Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click
        ' Cancel empties both working lists. OK hands them back to users and pwds and saves them, so
        ' edits are kept only through OK.
        ReDim userscopy(0)
        ReDim pwdscopy(0)
        Me.Close()
    End Sub

    Private Sub Admin_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' Setting CheckState here changes Checked only when the state differs, and that raises
        ' CheckedChanged, which writes PasswordRequired back and shows a message.
        If PasswordRequired Then
            PwdRequiredChk.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            PwdRequiredChk.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    Private Sub Admin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Centres the form in twips and converts back. For example, a 768-pixel screen and a
        ' 300-pixel form give a Top of about 234 pixels.
        Me.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2)
        Me.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)
    End Sub

    Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
        ' Arrays are reference types, so users and pwds now refer to the same arrays as the
        ' working copies.
        users = userscopy
        pwds = pwdscopy
        savePasswords()
        Me.Close()
    End Sub


    Private Sub PwdRequiredChk_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PwdRequiredChk.CheckStateChanged

    End Sub


    Private Sub PwdRequiredChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PwdRequiredChk.CheckedChanged
        PasswordRequired = (PwdRequiredChk.CheckState = CheckState.Checked)
        If PwdRequiredChk.CheckState = CheckState.Checked Then
            MessageBox.Show("checked")
        Else
            ' The Indeterminate state falls through with no message.
            If PwdRequiredChk.CheckState = CheckState.Unchecked Then
                MessageBox.Show("unchecked")
            Else
            End If


        End If
    End Sub

    Private Sub Chkpassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkpassword.CheckedChanged

    End Sub

    Private Sub Chkpassword_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkpassword.CheckStateChanged
        ' The update runs only when PwdRequiredChk is checked, whichever box raised the event.
        If PwdRequiredChk.CheckState = CheckState.Checked Then
            Dim UpdateDeviceCmd As New OleDbCommand()

            Try
                cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program Files\Lormenex\Almezo Connect\EvmeDorDB.mdb;")
                cn.Open()
                UpdateDeviceCmd = New OleDbCommand()
                UpdateDeviceCmd.CommandText = ("UPDATE Users SET Status='Yes' WHERE UserName= '1778264726' ;  ")
                UpdateDeviceCmd.Connection = cn
                UsersAdapter.UpdateCommand = UpdateDeviceCmd
                ' Executes the command directly on the new connection; no DataTable is filled or
                ' updated.
                UsersAdapter.UpdateCommand.ExecuteNonQuery()
                MessageBox.Show("updated")
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            Finally
                ' Runs after success or failure, so each click leaves no open connection; cn is
                ' replaced on the next call.
                cn.Close()
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Chkpassword.CheckState = CheckState.Checked Then

            Try
                cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program Files\Lormenex\Almezo Connect\EvmeDorDB.mdb;")
                cn.Open()
                strg = "INSERT INTO Users(UserName,[Password],Status) values(?,?,'Yes')"
                cmd = New OleDbCommand(strg, cn)
                ' OleDb binds "?" parameters by position, so user must be added before password to
                ' match the column order.
                cmd.Parameters.AddWithValue("?", user)
                cmd.Parameters.AddWithValue("?", password)
                cmd.ExecuteNonQuery()
                MessageBox.Show("added")
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            Finally
                cn.Close()
            End Try
        Else
            ' An Indeterminate state neither inserts nor shows a message.
            If Chkpassword.CheckState = CheckState.Unchecked Then
                MessageBox.Show("unchecked")

            End If
        End If
    End Sub
End Class
