Imports System.Data.OleDb



Public Class FrmAdduser


    Private connStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source =C:\Program Files\Lormenex\Almezo Connect\EvmeDorDB.mdb;"
    Private sqlstr As String = " SELECT * FROM Users"
    Private UsersAdapter As OleDbDataAdapter = New OleDbDataAdapter(sqlstr, connStr)
    Private DeviceDT As DataTable = New DataTable()
    Dim thecurrencymanager As CurrencyManager
    Dim cn As OleDbConnection = New OleDbConnection()
    Dim strg As String
    Dim cmd As OleDbCommand = New OleDbCommand()
    Dim icountr As Integer
    Dim user As String = "masteruser"
    Dim password As String = "<password>"
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' This is also the form's AcceptButton, so Enter closes the dialog with OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each toggle writes to the database at once. Checked stores Status 'Yes' and unchecked
    ''' stores 'No' for the master user.
    ''' </summary>
    Private Sub Chkpassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkpassword.CheckedChanged

        If Chkpassword.Checked Then

            Dim cmd As New OleDbCommand


            Try

                cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program Files\Lormenex\Almezo Connect\EvmeDorDB.mdb;")
                cn.Open()


                cmd = New OleDbCommand()
                cmd.CommandText = "UPDATE Users SET Status='Yes' WHERE UserName= ? ;  "
                ' OLE DB binds ? placeholders by position, so the name "@UserName" is not
                ' used.
                cmd.Parameters.AddWithValue("@UserName", user)
                cmd.Connection = cn
                UsersAdapter.UpdateCommand = cmd
                ' If no row matches, no error is raised and the caption still changes.
                UsersAdapter.UpdateCommand.ExecuteNonQuery()
                ' The caption changes only after the update succeeds. On failure the box stays
                ' toggled but keeps its old caption.
                Chkpassword.Text = "Password Required"


            Catch ex As Exception

                MessageBox.Show(ex.ToString)

            Finally
                ' The connection is closed whether or not the update succeeded.
                cn.Close()

            End Try

        Else


            Dim cmd As New OleDbCommand


            Try

                cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program Files\Lormenex\Almezo Connect\EvmeDorDB.mdb;")
                cn.Open()


                cmd = New OleDbCommand()
                cmd.CommandText = "UPDATE Users SET Status='No' WHERE UserName= ? ;  "
                cmd.Parameters.AddWithValue("@UserName", user)
                cmd.Connection = cn
                UsersAdapter.UpdateCommand = cmd
                UsersAdapter.UpdateCommand.ExecuteNonQuery()
                Chkpassword.Text = "Password Not Required"


            Catch ex As Exception

                MessageBox.Show(ex.ToString)

            Finally
                cn.Close()

            End Try
        End If


    End Sub

    Private Sub FrmAdduser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
