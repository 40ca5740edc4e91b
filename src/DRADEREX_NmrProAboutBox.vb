''' <summary>
''' Fills the about box's caption, labels and description from the application's assembly
''' information when it loads, and closes the box on OK.
''' </summary>
Public NotInheritable Class DRADEREX_NmrProAboutBox

    ''' <summary>
    ''' The texts come from the assembly information at run time.
    ''' </summary>
    Private Sub DRADEREX_NmrProAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        Me.LabelProductName.Text = My.Application.Info.Title
        ' Version.ToString shows every defined part of the version, joined by dots.
        Me.LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
