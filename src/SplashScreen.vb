Option Strict On
Option Explicit On 

Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the application.
        If My.Application.Info.Title <> "" Then
            LabelApplication.Text = My.Application.Info.Title
        Else
            ' If the application title is missing, use the application name, without the extension.
            LabelApplication.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Format the version information using the text set into the LabelVersion control at design time as the formatting string.
        LabelVersion.Text = System.String.Format(LabelVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)

        ' Copyright info.
        LabelCopyright.Text = My.Application.Info.Copyright

        ' Both licence boxes cover the title and contact labels at the top of the form, so they
        ' start hidden and the buttons show at most one at a time.
        TextLicEng.Visible = False
        TextLicIta.Visible = False
    End Sub

    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        ' Apre la schermata principale
        MainForm.Show()
        Me.Hide()
    End Sub

    Private Sub ButtonLicEng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLicEng.Click
        ' Apre la GNU GPL in inglese
        If TextLicEng.Visible = False Then
            TextLicEng.Visible = True
            ' The two boxes share the same area, so showing one hides the other. A second click on
            ' the same button hides it again.
            TextLicIta.Visible = False
        Else
            TextLicEng.Visible = False
        End If
    End Sub

    Private Sub ButtonLicIta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLicIta.Click
        ' Apre la GNU GPL in italiano
        If TextLicIta.Visible = False Then
            TextLicIta.Visible = True
            TextLicEng.Visible = False
        Else
            TextLicIta.Visible = False
        End If
    End Sub
End Class
