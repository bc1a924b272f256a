''' <summary>
''' Checks startup by calling the protected OnCreateSplashScreen and OnCreateMainForm hooks
''' directly, so both forms are built without running the application's message loop, and requires
''' the splash to carry a background image.
''' </summary>
Public Class StartTests

    'Runs the start as My.MyApplication does before it shows the forms.
    Private Class StartedApplication
        Inherits My.MyApplication

        Public Function CreateForms() As Form()
            OnCreateSplashScreen()
            OnCreateMainForm()
            Return New Form() {SplashScreen, MainForm}
        End Function
    End Class

    <Fact>
    Public Sub StartGivesSplashScreenWithBannerThenForm1()
        Dim forms As Form() = New StartedApplication().CreateForms()
        Assert.IsType(Of Bexitor.SplashScreen1)(forms(0))
        Assert.NotNull(forms(0).BackgroundImage)
        Assert.IsType(Of Bexitor.Form1)(forms(1))
    End Sub

End Class
