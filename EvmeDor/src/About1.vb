''' <summary>
''' Fills an About box with a fixed product name and the assembly's metadata when the form loads,
''' and closes it when OK is clicked.
''' </summary>
Public NotInheritable Class About1

    Private Sub About1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' A non-empty assembly title is not itself shown; it only selects the fixed name, and the
        ' assembly name is used only when the title is empty.
        If My.Application.Info.Title <> "" Then
            applicationTitle = "EvmeDor GSM"
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = "EvmeDor GSM"
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.Major.ToString + "." + My.Application.Info.Version.Minor.ToString + "." + My.Application.Info.Version.Build.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
