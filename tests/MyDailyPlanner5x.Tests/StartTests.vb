Public Class StartTests

    <Fact>
    Public Sub StartShowsTheSplashScreenThenTheMainWindowWithThreeTabs()
        OnUiThread(Sub()
                       UseNewData()
                       Forms.my_Daily_PlannerForm = Nothing
                       ' The application runs on the UI thread, as the program does; a timer reads the
                       ' main window once start-up is over (the splash screen gone) and closes it, which
                       ' ends the run. Closed sooner, while the framework still waits on the splash screen,
                       ' the run would end twice over and leave a quit behind that ends the next dialog.
                       Dim app As New Global.My_Daily_Planner_5.x.My.MyApplication
                       Dim tabs As String = Nothing
                       Dim splash As Form = Nothing
                       Dim mainIsTheDefaultWindow As Boolean
                       AddHandler app.Startup, Sub() splash = app.SplashScreen
                       Dim watcher As New System.Windows.Forms.Timer With {.Interval = 200}
                       AddHandler watcher.Tick, Sub()
                                                    Dim shown As Form = app.ApplicationContext.MainForm
                                                    If shown IsNot Nothing AndAlso shown.Visible AndAlso app.SplashScreen Is Nothing Then
                                                        watcher.Stop()
                                                        mainIsTheDefaultWindow = shown Is Main
                                                        tabs = Main.Section1Button.Text & "," & Main.Section2Button.Text & "," & Main.Section3Button.Text
                                                        shown.Close()
                                                    End If
                                                End Sub
                       watcher.Start()
                       app.Run(New String() {})
                       Assert.IsType(Of SplashScreen)(splash)
                       Assert.True(mainIsTheDefaultWindow)
                       Assert.Equal("Tasks,Notes,Meetings", tabs)
                   End Sub)
    End Sub
End Class
