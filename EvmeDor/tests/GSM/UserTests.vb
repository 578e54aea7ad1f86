Imports EvmeDor.My
Imports Microsoft.Win32

' The master user's Status and the login at start, Admin's user list, and the installer a setup
' program runs.
Public Class UserTests
    ' Add User's box writes the master user's Status; at the next start the main menu asks for the
    ' login only for 'Yes' (one click), not for 'No' (a second click).
    <Theory>
    <InlineData(1, True)>
    <InlineData(2, False)>
    Public Sub TheProgramAsksForTheLoginAtStartOnlyWhenAddUserRequiresAPassword(clicks As Integer, asked As Boolean)
        OnOwnThread(Sub()
                        Dim security = MyProject.Forms.FrmAdduser
                        security.Show()
                        For i = 1 To clicks
                            security.Chkpassword.Checked = Not security.Chkpassword.Checked
                        Next
                        security.Close()
                        Dim opened = ClickAnswering(Sub()
                                                        MyProject.Forms.frmSplash.Show()
                                                        PumpUntil(Function() MyProject.Forms.FrmMenu.Visible)
                                                    End Sub)
                        Assert.Equal(asked, opened.Contains("frmLogin"))
                    End Sub)
    End Sub

    ' Admin edits copies of the users: OK saves them to the user file, from which the login knows
    ' them, with the password-required tick; Cancel leaves them as they were.
    <Fact>
    Public Sub AdminOpensFromItsMenuAndAddsAUserThenChangesItsPasswordWhichOkSavesAndCancelDrops()
        File.Delete("swp.dat")
        users = Nothing
        WithMainMenu(Sub(menu)
                         Assert.Equal({"Admin"}, ClickAnswering(Sub() MyProject.Forms.frmMDIParent.AdminToolStripMenuItem.PerformClick()))
                         Dim admin = MyProject.Forms.Admin
                         admin.Show()
                         For Each password In {"first", "second"}
                             admin.UserTxt.Text = "jane"
                             admin.PwdTxt.Text = password
                             admin.AddCbt.PerformClick()
                         Next
                         Assert.Equal({Nothing, convert1("jane")}, userscopy)
                         Assert.Equal(convert1("second"), pwdscopy(1))
                         Assert.Equal("", admin.UserTxt.Text)
                         Assert.Equal({"checked"}, ClickAnswering(Sub() admin.PwdRequiredChk.Checked = True))
                         Assert.True(admin.PwdRequiredChk.Checked)
                         admin.OKButton.PerformClick()
                         users = Nothing
                         PasswordRequired = False
                         loadPasswords()
                         Assert.True(PasswordRequired)
                         Assert.True(compare(convert1("jane"), convert1("second")))
                         Assert.False(compare(convert1("jane"), convert1("first")))

                         ClickAnswering(Sub() MyProject.Forms.frmMDIParent.AdminToolStripMenuItem.PerformClick())
                         admin = MyProject.Forms.Admin
                         admin.Show()
                         admin.UserTxt.Text = "jane"
                         admin.PwdTxt.Text = "third"
                         admin.AddCbt.PerformClick()
                         admin.CancelButton_Renamed.PerformClick()
                         Assert.True(compare(convert1("jane"), convert1("second")))
                     End Sub)
        File.Delete("swp.dat")
    End Sub

    <Fact>
    Public Sub InstallingRegistersTheProgramsClassesForComAndUninstallingRemovesThem()
        Dim installer As New Installer1()
        Dim state As New Collections.Hashtable()
        installer.Install(state)
        Dim clsid = Registry.ClassesRoot.OpenSubKey("EvmeDor.About1\CLSID").GetValue("")
        Assert.Equal("EvmeDor.About1", Registry.ClassesRoot.OpenSubKey("CLSID\" & clsid & "\InprocServer32").GetValue("Class"))
        installer.Uninstall(state)
        Assert.Null(Registry.ClassesRoot.OpenSubKey("EvmeDor.About1"))
        Assert.Null(Registry.ClassesRoot.OpenSubKey("CLSID\" & clsid))
    End Sub
End Class
