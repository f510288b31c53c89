''' <summary>
''' Fills an about/splash dialog from assembly metadata on load, falling back to the assembly name
''' when no title is set, and asks the application framework to show the splash for at least five
''' seconds; the close button hides and then closes the form.
''' </summary>
Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        My.Application.MinimumSplashScreenDisplayTime = 5000

        ' Set the application title.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Initialize all of the text displayed on the About Box.
        Version.Text = "Version: " & My.Application.Info.Version.ToString

        Copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click

        Me.Hide()
        Me.Close()

    End Sub
End Class
