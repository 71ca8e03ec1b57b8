''' <summary>
''' Checks the About window by driving Windows Forms directly. One test runs the program's own entry
''' point and reads the first open form from an Idle handler, which then closes it. The others
''' create the form themselves and click its controls, looked up by name. The link test puts a stubs
''' folder first on PATH, points BROWSER_STUB_LOG at a temp file, and then polls that file for the
''' addresses that were opened.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub StartOpensAboutAsTheMainWindow()
        Dim shown As Form = Nothing
        Dim texts As String() = Nothing
        ' The handler removes itself first so it runs only once; closing the form ends the
        ' program's message loop, which lets the Invoke below return.
        Dim onIdle As EventHandler = Sub()
                                         RemoveHandler Application.Idle, onIdle
                                         shown = Application.OpenForms(0)
                                         texts = {shown.Text, shown.Controls("Label1").Text, shown.Controls("LinkLabel1").Text, shown.Controls("Button2").Text, shown.Controls("Button1").Text}
                                         shown.Close()
                                     End Sub
        ' This is registered before Invoke because Invoke blocks until the main window closes.
        AddHandler Application.Idle, onIdle
        ' Runs the program's own start; it returns once its main window has closed.
        GetType(Sprink_Design_Convert.About).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})

        Assert.IsType(Of Sprink_Design_Convert.About)(shown)
        Assert.Equal({"About Sprinkler Design Converter",
                      "2014 Belvanor Pelvavo" & vbCrLf & vbCrLf & "Program: Sprinkler Design Converter" & vbCrLf & "Version: 5.0" & vbCrLf & vbCrLf & "Get more of our free software:",
                      "www.pelvavotec.example", "Pelvavo Tec Website", "Close"}, texts)
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheWindow()
        Dim about As New Sprink_Design_Convert.About()
        about.Show()
        CType(about.Controls("Button1"), Button).PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub WebsiteButtonAndLinkOpenTheSiteInTheBrowser()
        Dim log As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER_STUB_LOG", log)
        ' Adds the stubs folder, four levels above the test output directory, ahead of the
        ' existing PATH entries.
        Environment.SetEnvironmentVariable("PATH", IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs")) & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Using about As New Sprink_Design_Convert.About()
            about.Show()
            CType(about.Controls("Button2"), Button).PerformClick()
            Dim link As LinkLabel = about.Controls("LinkLabel1")
            ' OnLinkClicked is protected, so reflection raises the link's click as a user would on
            ' its first link.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            Assert.False(about.IsDisposed)
        End Using

        ' The browser runs apart from the program; give it time to write.
        Dim deadline As Date = Date.Now.AddSeconds(10)
        ' Polls every 100 ms for up to 10 seconds until both clicks have logged a line; on
        ' timeout, the assertion below reports whatever was written.
        While IO.File.ReadAllLines(log).Length < 2 AndAlso Date.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Assert.Equal({"http://www.pelvavotec.example", "http://www.pelvavotec.example"}, IO.File.ReadAllLines(log))
    End Sub
End Class
