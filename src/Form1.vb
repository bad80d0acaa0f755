''' <summary>
''' Hosts a browser control and turns the src attribute of each element on the loaded page into a
''' list entry; selecting an entry loads that address into the picture preview. Navigation,
''' location, focus and load events do not scan the page themselves. Each one starts the GetElements
''' timer, whose tick rebuilds the list and then stops the timer, so several triggers that arrive
''' before it fires produce one scan. Timer1 is started at load and keeps polling the list count to
''' enable or disable the save button. The other buttons call the browser's history, print, save and
''' property dialogs or open other forms.
''' </summary>
Public Class Form1

    Private Sub VButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each currentElement As HtmlElement In WebBrowser.Document.All
            ListBox1.Items.Add(currentElement.GetAttribute("src"))
        Next

    End Sub

    Private Sub VButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton2.Click
        WebBrowser.GoBack()

    End Sub

    Private Sub VButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton3.Click
        WebBrowser.GoForward()

    End Sub

    Private Sub VButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton4.Click
        WebBrowser.Refresh()

    End Sub

    Private Sub VButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton5.Click
        WebBrowser.Stop()

    End Sub

    Private Sub VButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton6.Click
        WebBrowser.Navigate(TextBox1.Text)

    End Sub

    Private Sub WebBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser.DocumentCompleted
        ' Schedules a rescan of the loaded page; one that Navigated started is still pending and goes on.
        GetElements.Start()
    End Sub

    Private Sub WebBrowser_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser.GotFocus
        GetElements.Start()
    End Sub

    Private Sub WebBrowser_LocationChanged(sender As Object, e As EventArgs) Handles WebBrowser.LocationChanged
        GetElements.Start()

    End Sub

    Private Sub WebBrowser_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser.Navigated

        Try
            ' If Url is Nothing, reading AbsoluteUri throws, and the empty Catch leaves the
            ' address bar text as it was.
            TextBox1.Text = WebBrowser.Url.AbsoluteUri
        Catch ex As Exception
        End Try
        ' The scan waits for the timer tick, so the list is built after this event returns rather
        ' than during the navigation event.
        GetElements.Start()



    End Sub
    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick

        ' ImageLocation treats the selected string as a path or URL and the PictureBox loads it
        ' itself; with no selection the location becomes Nothing.
        PictureBox1.Refresh()
        PictureBox1.ImageLocation = ListBox1.SelectedItem


    End Sub

    ''' <summary>
    ''' Selecting an entry already loads the preview, so the double-click handler repeats the same
    ''' load.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        PictureBox1.Refresh()
        PictureBox1.ImageLocation = ListBox1.SelectedItem

    End Sub

    Private Sub VButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton1.Click
        ' Clearing first makes each scan replace the list instead of adding to the entries from
        ' the previous page.
        ListBox1.Items.Clear()

        ' Document.All visits every element; GetAttribute gives an empty string for elements
        ' without src, and the loop below removes those.
        For Each currentElement As HtmlElement In WebBrowser.Document.All
            ListBox1.Items.Add(currentElement.GetAttribute("src"))
        Next


        Dim txt As String = "XYZ"

        ' Walking from the last index down keeps the lower indices valid while RemoveAt shifts the
        ' later items. Example: with entries "", "a.png", "" the loop removes the blank at j=2,
        ' keeps a.png at j=1, removes the blank at j=0, and leaves one item.
        For j As Integer = ListBox1.Items.Count - 1 To 0 Step -1
            ' An entry is dropped if it is blank after trimming, or if it contains txt anywhere
            ' according to a case-sensitive IndexOf.
            If ListBox1.Items(j).ToString.Trim.Length = 0 Then
                ListBox1.Items.RemoveAt(j)
            ElseIf ListBox1.Items(j).ToString.IndexOf(txt) <> -1 Then
                ListBox1.Items.RemoveAt(j)
            End If
        Next

    End Sub

    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click

    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' Only Enter navigates; other keys go on to the text box as usual, so typing does not load
        ' half-written addresses.
        If e.KeyCode = Keys.Enter Then
            WebBrowser.Navigate(TextBox1.Text)
        End If

    End Sub

    Private Sub VButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton7.Click
        Save.Show()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Timer1 runs for the life of the form and drives the save button state through
        ' Timer1_Tick.
        Timer1.Start()
        MsgBox("If you use any of the images you download in this program in your own designs then you might be infringing the copyright law. By using this program you respect the copyright laws. We take no rights to any of the images you download.")


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Because this polls instead of reacting to list changes, the button state can lag the
        ' list by up to one timer interval.
        If ListBox1.Items.Count = 0 Then
            VButton7.Enabled = False
        Else
            VButton7.Enabled = True
        End If
    End Sub


    Private Sub CopyImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageToolStripMenuItem.Click

        ' Image stays Nothing until a load finishes, so copying before the preview appears does
        ' nothing.
        If PictureBox1.Image IsNot Nothing Then My.Computer.Clipboard.SetImage(PictureBox1.Image)
    End Sub

    Private Sub CopyImageLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageLocationToolStripMenuItem.Click
        ' The copied text is the same src string that the preview was given as its location.
        If ListBox1.SelectedItem IsNot Nothing Then My.Computer.Clipboard.SetText(ListBox1.SelectedItem)
    End Sub

    Private Sub SaveImagToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveImagToolStripMenuItem.Click
        Save.Show()
    End Sub

    Private Sub WebBrowser_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WebBrowser.Navigating

    End Sub

    Private Sub WebBrowser_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser.ProgressChanged

    End Sub

    Private Sub WebBrowser_SystemColorsChanged(sender As Object, e As EventArgs) Handles WebBrowser.SystemColorsChanged

    End Sub

    Private Sub WebBrowser_Validated(sender As Object, e As EventArgs) Handles WebBrowser.Validated

    End Sub
    Private Sub VButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton8.Click
        ListBox1.Items.Clear()
        PictureBox1.ImageLocation = ""
        ' Mono's PictureBox keeps an image that finished loading when the location is emptied.
        PictureBox1.Image = Nothing
    End Sub
    
    Private Sub GetElements_Tick(sender As Object, e As EventArgs) Handles GetElements.Tick
        ' Repeats the scan and filter in VButton1_Click_1, so a change to the filter has to be
        ' made in both places.
        ListBox1.Items.Clear()

        For Each currentElement As HtmlElement In WebBrowser.Document.All
            ListBox1.Items.Add(currentElement.GetAttribute("src"))
        Next


        Dim txt As String = "XYZ"

        For j As Integer = ListBox1.Items.Count - 1 To 0 Step -1
            If ListBox1.Items(j).ToString.Trim.Length = 0 Then
                ListBox1.Items.RemoveAt(j)
            ElseIf ListBox1.Items(j).ToString.IndexOf(txt) <> -1 Then
                ListBox1.Items.RemoveAt(j)
            End If
        Next

        ' Stopping here makes the timer a one-shot delay: the calls to Start made while it is
        ' waiting lead to a single rescan after the interval.
        GetElements.Stop()

    End Sub

    Private Sub VButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton11.Click
        ' Only the inner HTML of the body is copied into the other form's text box, not the head
        ' or the doctype.
        WebPage_Source.RichTextBox1.Text = WebBrowser.Document.Body.InnerHtml
        WebPage_Source.Show()
    End Sub

    Private Sub VButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton10.Click


        WebBrowser.ShowSaveAsDialog()
    End Sub

    Private Sub VButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton9.Click

        Try

            Dim openLinks As New OpenFileDialog

            openLinks.Title = "Open Local Webpage"
            openLinks.CheckFileExists = True
            openLinks.Filter = "All Files(*.*)|*.*"
            ' The browser navigates only on an OK result, and the chosen file path goes to
            ' Navigate the same way a typed address would.
            If openLinks.ShowDialog() = DialogResult.OK Then
                Try
                    WebBrowser.Navigate(openLinks.FileName)
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub VButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton13.Click
        WebBrowser.ShowPrintDialog()

    End Sub

    Private Sub VButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton12.Click
        WebBrowser.ShowPrintPreviewDialog()

    End Sub

    Private Sub VButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VButton14.Click
        WebBrowser.ShowPropertiesDialog()
    End Sub

    Private Sub VButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser.ShowSaveAsDialog()
    End Sub

    Private Sub VButton15_Click_1(sender As Object, e As EventArgs) Handles VButton15.Click
        First_Start_Guide.Show()
    End Sub

    Private Sub VButton16_Click(sender As Object, e As EventArgs) Handles VButton16.Click
        About.Show()
    End Sub
End Class
