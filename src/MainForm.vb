Public Class MainForm

    Private Sub MainForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Lo splash, form principale dell'applicazione, resta nascosto: chiuderlo termina il programma
        SplashScreen.Close()
    End Sub
End Class
