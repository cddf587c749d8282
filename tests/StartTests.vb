Imports Xunit
Imports stt

Public Class StartTests

    ' The splash shows the program's version in an opaque colour (Mono draws a colour of
    ' alpha 0 as nothing).
    <Fact>
    Public Sub SplashShowsTheVersionInAVisibleColour()
        Dim f As New fSplash()
        f.Show()
        Assert.Equal("3.0", f.LabelVersion.Text)
        Assert.Equal(255, CInt(f.LabelVersion.ForeColor.A))
        f.Close()
    End Sub

End Class
