Imports System.Drawing.Imaging

''' <summary>The preview, the element list's tools and the Save window, on the images of a page
''' listed by the rescan after it loads: a.png, pics/b.gif and c.jpg.</summary>
<Collection("UI")>
Public Class ImageTests
    ''' <summary>The main window with the page's images listed and the first one previewed.</summary>
    Private Shared Function Listed() As Global.WebSave.Form1
        ' The rescan fills the list with four entries: the three images and one script address.
        Dim window = Ui.MainWindow()
        Ui.Go(window, Path.Combine(Ui.NewSite(), "pictures.html"))
        ' Waiting until the timer is off as well as for the count keeps a pending rescan from
        ' refilling the list later in the test.
        Assert.True(Ui.WaitFor(Function() Not window.GetElements.Enabled AndAlso window.ListBox1.Items.Count = 4))
        window.ListBox1.SelectedIndex = 0
        ' The preview is loaded in the background, so the test waits for a 30 by 20 image, the
        ' size of the first listed picture.
        Assert.True(Ui.WaitFor(Function() window.PictureBox1.Image IsNot Nothing AndAlso window.PictureBox1.Image.Size = New Size(30, 20)))
        Return window
    End Function

    ''' <summary>Opens the Save window with Save Image, waits until it shows the preview, runs check on
    ''' it and closes it.</summary>
    Private Shared Sub InSaveWindow(window As Global.WebSave.Form1, check As Action(Of Global.WebSave.Save))
        ' Save Image is enabled only once the list is filled, and that happens a moment after the
        ' load.
        Assert.True(Ui.WaitFor(Function() window.VButton7.Enabled))
        Ui.Click(window.VButton7)
        Dim save = Ui.Forms.Save
        Try
            ' The Save window must show the very Image object of the main preview, not a copy, and
            ' its location box must be filled before check runs.
            Assert.True(Ui.WaitFor(Function() save.PictureBox1.Image Is window.PictureBox1.Image AndAlso save.IMGlocation.Text <> ""))
            check(save)
        Finally
            ' Closing in Finally keeps a failing check from leaving the Save window open for later
            ' tests.
            save.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingAnAddressPreviewsIt()
        Ui.Run(Sub()
                   Dim window = Listed()
                   ' Choosing an entry sets the preview's ImageLocation to exactly that listed
                   ' address.
                   Assert.Equal(window.ListBox1.Items(0), window.PictureBox1.ImageLocation)
                   ' Clearing ImageLocation first shows that the double-click, not the earlier
                   ' selection, sets it again.
                   window.PictureBox1.ImageLocation = Nothing
                   Ui.Raise(window.ListBox1, "OnDoubleClick", EventArgs.Empty)
                   Assert.Equal(window.ListBox1.Items(0), window.PictureBox1.ImageLocation)
                   window.ListBox1.SelectedIndex = 1
                   ' The second entry, pics/b.gif, previews at 40 by 25.
                   Assert.True(Ui.WaitFor(Function() window.PictureBox1.Image IsNot Nothing AndAlso window.PictureBox1.Image.Size = New Size(40, 25)))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheListAndThePreviewAndSaveImageFollowsTheList()
        Ui.Run(Sub()
                   Dim window = Listed()
                   Assert.True(Ui.WaitFor(Function() window.VButton7.Enabled))
                   ' VButton8 empties both the list and the preview, and Save Image turns off
                   ' after that.
                   Ui.Click(window.VButton8)
                   Assert.Empty(window.ListBox1.Items)
                   Assert.Null(window.PictureBox1.Image)
                   Assert.True(Ui.WaitFor(Function() Not window.VButton7.Enabled))
                   ' Listing again with VButton1 turns Save Image back on.
                   Ui.Click(window.VButton1)
                   Assert.True(Ui.WaitFor(Function() window.VButton7.Enabled))
               End Sub)
    End Sub

    <Fact>
    Public Sub PreviewMenuCopiesTheImageAndItsAddressAndOpensSave()
        Ui.Run(Sub()
                   Dim window = Listed()
                   Assert.Same(window.ContextMenuStrip1, window.PictureBox1.ContextMenuStrip)
                   Clipboard.Clear()
                   window.CopyImageToolStripMenuItem.PerformClick()
                   Assert.True(Clipboard.ContainsImage())
                   window.CopyImageLocationToolStripMenuItem.PerformClick()
                   ' The address is kept so that the copies made below, with nothing listed, can
                   ' be shown to leave the clipboard text unchanged.
                   Dim address = window.ListBox1.Items(0)
                   Assert.Equal(address, Clipboard.GetText())
                   ' With nothing listed or previewed, the copies and the Save window leave the clipboard
                   ' and the disk as they are.
                   Ui.Click(window.VButton8)
                   window.CopyImageToolStripMenuItem.PerformClick()
                   window.CopyImageLocationToolStripMenuItem.PerformClick()
                   window.SaveImagToolStripMenuItem.PerformClick()
                   Dim save = Ui.Forms.Save
                   Try
                       Assert.True(save.Visible)
                       Dim name = Path.Combine(Ui.NewSite(), "none")
                       ' VButton2 is the PNG save, so with no image previewed no file of that name
                       ' with .png may appear.
                       Ui.Answer(Sub() Ui.Click(save.VButton2), Sub(shown) Ui.ChooseFile(shown, name))
                       Assert.False(File.Exists(name & ".png"))
                       Ui.Click(save.VButton6)
                       Assert.Equal(address, Clipboard.GetText())
                   Finally
                       save.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWindowFollowsThePreview()
        Ui.Run(Sub()
                   Dim window = Listed()
                   InSaveWindow(window, Sub(save)
                       Assert.Equal("30", save.IMG_WIdth.Text)
                       Assert.Equal("20", save.IMAGE_HEIGHT.Text)
                       ' IMGBounds shows the preview's pixel format as its integer value.
                       Assert.Equal(CStr(CInt(window.PictureBox1.Image.PixelFormat)), save.IMGBounds.Text)
                       Assert.Equal(window.ListBox1.Items(0), save.IMGlocation.Text)
                       ' Changing the selection in the main window updates the open Save window:
                       ' the third entry, c.jpg, is 50 by 35.
                       window.ListBox1.SelectedIndex = 2
                       Assert.True(Ui.WaitFor(Function() save.IMG_WIdth.Text = "50" AndAlso save.IMGlocation.Text = window.ListBox1.Items(2)))
                       Assert.Equal("35", save.IMAGE_HEIGHT.Text)
                       ' A click in the location box selects all of its text.
                       Ui.Raise(save.IMGlocation, "OnClick", EventArgs.Empty)
                       Assert.Equal(save.IMGlocation.Text, save.IMGlocation.SelectedText)
                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachSaveButtonWritesTheImageInItsFormatUnderItsExtension()
        Ui.Run(Sub()
                   Dim window = Listed()
                   Dim folder = Ui.NewSite()
                   InSaveWindow(window, Sub(save)
                       ' The four arrays are matched by index: VButton1 is JPEG, VButton2 PNG,
                       ' VButton4 GIF, VButton3 TIFF, PCXBTN PCX, VButton5 TGA and VButton8 RAW.
                       Dim buttons = {save.VButton1, save.VButton2, save.VButton4, save.VButton3, save.PCXBTN, save.VButton5, save.VButton8}
                       Dim dialogs = {save.JPEG, save.PNG, save.GIF, save.TIFF, save.PCX, save.TGA, save.RAW}
                       Dim extensions = {".jpg", ".png", ".gif", ".tiff", ".pcx", ".tga", ".raw"}
                       ' GDI+ has no PCX, TGA or RAW encoder: those keep the PNG's own format.
                       Dim formats = {ImageFormat.Jpeg, ImageFormat.Png, ImageFormat.Gif, ImageFormat.Tiff, ImageFormat.Png, ImageFormat.Png, ImageFormat.Png}
                       For i = 0 To buttons.Length - 1
                           Dim name = Path.Combine(folder, "saved" & i), button = buttons(i)
                           Ui.Answer(Sub() Ui.Click(button), Sub(shown) Ui.ChooseFile(shown, name))
                           ' The saved file is the dialog's FileName with the button's extension
                           ' appended, and that FileName must start with the name that was chosen.
                           Dim written = dialogs(i).FileName & extensions(i)
                           Assert.StartsWith(name, written)
                           ' Disposing of the copy releases the file before the next save.
                           Using copy = Image.FromFile(written)
                               Assert.Equal(formats(i), copy.RawFormat)
                               ' Every format keeps the 30 by 20 size of the first image.
                               Assert.Equal(New Size(30, 20), copy.Size)
                           End Using
                       Next
                       ' A GIF loads with an indexed pixel format, which Mono's TIFF encoder doesn't take.
                       window.ListBox1.SelectedIndex = 1
                       Assert.True(Ui.WaitFor(Function() save.IMG_WIdth.Text = "40"))
                       Dim gifName = Path.Combine(folder, "gif")
                       ' VButton3 is the TIFF save; it is run here on the second image, the GIF.
                       Ui.Answer(Sub() Ui.Click(save.VButton3), Sub(shown) Ui.ChooseFile(shown, gifName))
                       Using copy = Image.FromFile(save.TIFF.FileName & ".tiff")
                           Assert.Equal(ImageFormat.Tiff, copy.RawFormat)
                           Assert.Equal(New Size(40, 25), copy.Size)
                       End Using
                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWindowCopiesTheImageFromItsButtonAndItsPictureMenu()
        Ui.Run(Sub()
                   InSaveWindow(Listed(), Sub(save)
                       ' The clipboard is cleared before each copy, so each ContainsImage check
                       ' sees only the copy just made.
                       Clipboard.Clear()
                       Ui.Click(save.VButton6)
                       Assert.True(Clipboard.ContainsImage())
                       Clipboard.Clear()
                       Assert.Same(save.ContextMenuStrip1, save.PictureBox1.ContextMenuStrip)
                       save.CopyImageToolStripMenuItem.PerformClick()
                       Assert.True(Clipboard.ContainsImage())
                   End Sub)
               End Sub)
    End Sub
End Class
