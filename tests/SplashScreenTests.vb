Imports System.Windows.Forms
Imports Xunit

' WinForms under Mono hangs when two tests make forms on two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works on the one default-instance splash: the constructor shows it and Dispose closes
''' every open form, so the next test's field fetches a fresh instance.
''' </summary>
Public Class SplashScreenTests
    Implements IDisposable

    ' The splash as the program shows it: My.Forms' default instance, the application's main form.
    Private ReadOnly Splash As SplashScreen = Global.DCLogger.My.MyProject.Forms.SplashScreen

    Public Sub New()
        Splash.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because closing a form removes it from
        ' Application.OpenForms while the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Exposes the protected OnCreateMainForm, which sets MainForm as program start-up does,
    ''' without running the message loop.
    ''' </summary>
    Private Class StartingApplication
        Inherits Global.DCLogger.My.MyApplication

        Public Function StartupForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub ProgramStartsOnSplashShowingTitleVersionAndCopyrightWithBothLicencesHidden()
        ' The same reference shows that start-up uses the default instance rather than a new
        ' splash.
        Assert.Same(Splash, New StartingApplication().StartupForm())
        Dim v As Version = GetType(SplashScreen).Assembly.GetName().Version
        Assert.Equal("DCLogger", Splash.LabelApplication.Text)
        Assert.Equal(String.Format("Versione {0}.{1:00}.{2}.{3}", v.Major, v.Minor, v.Build, v.Revision), Splash.LabelVersion.Text)
        Assert.Contains("Mario Rossi", Splash.LabelCopyright.Text)
        Assert.False(Splash.TextLicEng.Visible)
        Assert.False(Splash.TextLicIta.Visible)
    End Sub

    <Fact>
    Public Sub EnglishLicenceButtonShowsItsBoxOverTheItalianAndHidesItOnSecondClick()
        ' Opening the Italian box first checks that the English button hides it when showing its
        ' own.
        Splash.ButtonLicIta.PerformClick()
        Splash.ButtonLicEng.PerformClick()
        Assert.True(Splash.TextLicEng.Visible)
        Assert.False(Splash.TextLicIta.Visible)
        Assert.Contains("GNU General Public License", Splash.TextLicEng.Text)
        Splash.ButtonLicEng.PerformClick()
        Assert.False(Splash.TextLicEng.Visible)
    End Sub

    <Fact>
    Public Sub ItalianLicenceButtonShowsItsBoxOverTheEnglishAndHidesItOnSecondClick()
        Splash.ButtonLicEng.PerformClick()
        Splash.ButtonLicIta.PerformClick()
        Assert.True(Splash.TextLicIta.Visible)
        Assert.False(Splash.TextLicEng.Visible)
        Assert.Contains("software libero", Splash.TextLicIta.Text)
        Splash.ButtonLicIta.PerformClick()
        Assert.False(Splash.TextLicIta.Visible)
    End Sub

    <Fact>
    Public Sub StartShowsMainFormAndHidesSplashAndClosingMainFormClosesSplash()
        ' Start leaves the splash hidden but not disposed, which the IsDisposed check below
        ' depends on.
        Splash.ButtonStart.PerformClick()
        Dim main As MainForm = Global.DCLogger.My.MyProject.Forms.MainForm
        Assert.True(main.Visible)
        Assert.False(Splash.Visible)
        main.Close()
        ' MainForm's FormClosed handler closes the splash, and closing a form shown non-modally
        ' disposes it.
        Assert.True(Splash.IsDisposed)
    End Sub
End Class
