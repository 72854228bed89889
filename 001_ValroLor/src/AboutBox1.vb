''' <summary>
''' Fills the About dialog from the assembly's application info when the form loads, closes it on
''' OK, and opens the website label's text when that label is clicked.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty Title falls back to the assembly name with its extension stripped, so the
        ' caption still reads "About <name>".
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("v{0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelWebsite.Text = My.Application.Info.Description
        Me.TextBoxDescription.Text = ""
    End Sub

    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LabelWebsite_Click(sender As System.Object, e As System.EventArgs) Handles LabelWebsite.Click
        ' The label holds the assembly Description set at load, so that text is what gets started.
        System.Diagnostics.Process.Start(LabelWebsite.Text)
    End Sub
End Class
