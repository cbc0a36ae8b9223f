Imports Xunit

Public Class OfficeToolsTests

    'The program's own start, with the protected steps that create its forms opened to the tests.
    Private Class Start
        Inherits Global.Office_Tools.My.MyApplication

        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function

        Function CreateSplashScreen() As Form
            OnCreateSplashScreen()
            Return SplashScreen
        End Function
    End Class

    <Fact>
    Public Sub StartShowsSplashScreenThenSearch()
        Dim start As New Start()
        Assert.IsType(Of Global.Office_Tools.Search)(start.CreateMainForm())
        Dim splash = Assert.IsType(Of Global.Office_Tools.SplashScreen1)(start.CreateSplashScreen())
        splash.Show()
        Assert.Equal("Office Tools", splash.ApplicationTitle.Text)
        Assert.Equal("Copyright 2012", splash.Copyright.Text)
        splash.Close()
    End Sub

    <Fact>
    Public Sub SearchWindowTakesQueryAndSearches()
        'Creating the window reads its icon from Search.resx, and fails where that is missing.
        Dim search = Assert.IsType(Of Global.Office_Tools.Search)(New Start().CreateMainForm())
        search.Show()
        Assert.NotNull(search.BackgroundImage)
        search.TextBox1.Text = "office tools"
        search.Button1.PerformClick()
        'The click arms the query for the page it opens; the browser here has no engine to load one.
        Dim automate = GetType(Global.Office_Tools.Search).GetField("automate", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.True(automate.GetValue(search))
        search.Close()
    End Sub
End Class
