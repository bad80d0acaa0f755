''' <summary>The browsing jobs of the main window's Home and Web Browser tabs.</summary>
<Collection("UI")>
Public Class BrowserTests
    <Fact>
    Public Sub GoAndEnterLoadThePageAndShowItsAbsoluteAddress()
        Ui.Run(Sub()
                   Dim site = Ui.NewSite()
                   Dim window = Ui.MainWindow()
                   Ui.Go(window, Path.Combine(site, "pictures.html"))
                   ' The address box shows the page in Ui.Address's form, not the bare path passed
                   ' to Ui.Go, so both ways of loading a page are checked against the same form.
                   Assert.Equal(Ui.Address(Path.Combine(site, "pictures.html")), window.TextBox1.Text)
                   window.TextBox1.Text = Path.Combine(site, "plain.html")
                   ' Pressing Enter in the address box loads whatever was typed there, as Ui.Go
                   ' does.
                   Ui.Raise(window.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Equal(Ui.Address(Path.Combine(site, "plain.html")), window.TextBox1.Text)
                   ' The page's body must hold only this paragraph for the loaded document to
                   ' match exactly.
                   Assert.Equal("<p>plain</p>", window.WebBrowser.Document.Body.InnerHtml)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackForwardRefreshAndStop()
        Ui.Run(Sub()
                   Dim site = Ui.NewSite()
                   Dim first = Path.Combine(site, "pictures.html"), second = Path.Combine(site, "plain.html")
                   Dim window = Ui.MainWindow()
                   Ui.Go(window, first)
                   Ui.Go(window, second)
                   ' VButton2 steps back to the first page, and VButton3 then steps forward to the
                   ' second.
                   Ui.Click(window.VButton2)
                   Assert.Equal(Ui.Address(first), window.TextBox1.Text)
                   Ui.Click(window.VButton3)
                   Assert.Equal(Ui.Address(second), window.TextBox1.Text)
                   ' A second forward step at the end of the history leaves the address on the
                   ' second page.
                   Ui.Click(window.VButton3)
                   Assert.Equal(Ui.Address(second), window.TextBox1.Text)
                   File.WriteAllText(second, "<html><body><p>changed</p></body></html>")
                   ' The file is rewritten before VButton4 is clicked, so the changed body shows
                   ' that the page was read again from disk and not from memory.
                   Ui.Click(window.VButton4)
                   Assert.Equal("<p>changed</p>", window.WebBrowser.Document.Body.InnerHtml)
                   ' Clicking VButton5 after the load has finished leaves the loaded page and its
                   ' address as they were.
                   Ui.Click(window.VButton5)
                   Assert.Equal(Ui.Address(second), window.WebBrowser.Url.AbsoluteUri)
                   Assert.Equal("<p>changed</p>", window.WebBrowser.Document.Body.InnerHtml)
                   ' A new page drops the pages ahead of it.
                   Ui.Click(window.VButton2)
                   Ui.Go(window, second)
                   ' After the back step the forward entry existed; the new load of the second
                   ' page removes it before adding the page again, so the history ends on its last
                   ' entry even though the address is the same.
                   Assert.False(window.WebBrowser.CanGoForward)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenFileLoadsTheChosenLocalPage()
        Ui.Run(Sub()
                   Dim page = Path.Combine(Ui.NewSite(), "plain.html")
                   Dim window = Ui.MainWindow()
                   ' Ui.Answer clicks VButton9 and answers the file dialog it opens by choosing
                   ' page, then returns that dialog so that its title can be checked.
                   Dim dialog = Ui.Answer(Sub() Ui.Click(window.VButton9), Sub(shown) Ui.ChooseFile(shown, page))
                   Assert.Equal("Open Local Webpage", dialog.Text)
                   Assert.Equal(Ui.Address(page), window.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GetElementsListsEveryResolvedSourceButEmptyAndXyzOnes()
        Ui.Run(Sub()
                   Dim site = Ui.NewSite()
                   Dim window = Ui.MainWindow()
                   Ui.Go(window, Path.Combine(site, "pictures.html"))
                   ' The stale entry is absent from the expected list, so VButton1 must empty the
                   ' list before filling it.
                   window.ListBox1.Items.Add("left over")
                   Ui.Click(window.VButton1)
                   ' The three local images come back as absolute addresses under the site, while
                   ' the script's address is already absolute and stays as written.
                   Assert.Equal({Ui.Address(Path.Combine(site, "a.png")), Ui.Address(Path.Combine(site, "pics", "b.gif")),
                                 Ui.Address(Path.Combine(site, "c.jpg")), "http://example.invalid/s.js"},
                                window.ListBox1.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadingOrMovingTheBrowserRescansTwoSecondsLater()
        Ui.Run(Sub()
                   Dim window = Ui.MainWindow()
                   Dim page = Path.Combine(Ui.NewSite(), "pictures.html")
                   ' Each pass makes one change: a page load, or moving the browser one pixel to
                   ' the right.
                   For Each change As Action In {Sub() Ui.Go(window, page), Sub() window.WebBrowser.Left += 1}
                       ' A rescan that an earlier load left pending runs first.
                       Assert.True(Ui.WaitFor(Function() Not window.GetElements.Enabled))
                       window.ListBox1.Items.Clear()
                       change()
                       ' The rescan timer must start at once after the change.
                       Assert.True(window.GetElements.Enabled)
                       ' Nothing may be listed within 1.5 seconds, yet all four entries must be
                       ' there within 3 seconds, which brackets the two-second delay; the timer is
                       ' then stopped, so the rescan runs once.
                       Assert.False(Ui.WaitFor(Function() window.ListBox1.Items.Count > 0, 1500))
                       Assert.True(Ui.WaitFor(Function() window.ListBox1.Items.Count = 4, 3000))
                       Assert.False(window.GetElements.Enabled)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub WebPageSourceShowsTheBodyMarkup()
        Ui.Run(Sub()
                   Dim window = Ui.MainWindow()
                   Ui.Go(window, Path.Combine(Ui.NewSite(), "plain.html"))
                   Ui.Click(window.VButton11)
                   Dim source = Ui.Forms.WebPage_Source
                   Try
                       Assert.True(source.Visible)
                       Assert.Equal("<p>plain</p>", source.RichTextBox1.Text)
                   Finally
                       ' Closing in Finally keeps a failing assertion from leaving the source
                       ' window open for the next test in the UI collection.
                       source.Close()
                   End Try
               End Sub)
    End Sub
End Class
