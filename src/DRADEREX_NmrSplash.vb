Imports System.IO

Partial Public NotInheritable Class DRADEREX_NmrSplash
    Private Sub DRADEREX_NmrSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.  

        'Application titleCertain values are not available at design time.  They must be set at run time, before they are attempted to be accessed.
        If My.Application.Info.Title <> "" Then
            DRADEREX_AppTitle.Text = My.Application.Info.Title
        Else
            'If the application title is missing, Use the executable name
            DRADEREX_AppTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Version.Text is the format string: {0} gets the major and {1} the minor number, so
        ' "Version {0}.{1}" with version 4.0 shows "Version 4.0".
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        'Set up the Copyright statement information.
        DRADEREX_CopyrightBox.Text = My.Application.Info.Copyright

    End Sub

    Private Sub MainLayoutPanel_Paint(sender As Object, e As PaintEventArgs) Handles MainLayoutPanel.Paint

    End Sub
End Class
