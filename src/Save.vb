Imports System.ComponentModel

Public Class Save
    Private Sub Save_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mirroring starts here and runs while the form is open.
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick re-reads the main window's image, so the preview and the details follow any
        ' change there. No Interval is set, so ticks come every 100 ms.
        PictureBox1.Image = Form1.PictureBox1.Image
        ' With no preview there are no details to show.
        If PictureBox1.Image Is Nothing Then Exit Sub
        IMAGE_HEIGHT.Text = PictureBox1.Image.Height
        IMG_WIdth.Text = PictureBox1.Image.Width
        IMGBounds.Text = PictureBox1.Image.PixelFormat
        Label6.Text = PictureBox1.Image.Tag
        IMGlocation.Text = Form1.ListBox1.SelectedItem


    End Sub

    Private Sub VButton1_Click(sender As Object, e As EventArgs) Handles VButton1.Click
        JPEG.ShowDialog()


    End Sub

    Private Sub JPEG_FileOk(sender As Object, e As CancelEventArgs) Handles JPEG.FileOk
        ' The JPEG encoder writes the file; the appended extension only names it. With DefaultExt
        ' "jpeg", a name typed as "pic" arrives as "pic.jpeg" and is written as "pic.jpeg.jpg".
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Save(JPEG.FileName & ".jpg", Imaging.ImageFormat.Jpeg)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub VButton2_Click(sender As Object, e As EventArgs) Handles VButton2.Click
        PNG.ShowDialog()
    End Sub

    Private Sub VButton4_Click(sender As Object, e As EventArgs) Handles VButton4.click
        GIF.ShowDialog()

    End Sub

    Private Sub VButton3_Click(sender As Object, e As EventArgs) Handles VButton3.Click
        TIFF.ShowDialog()

    End Sub

    Private Sub PCXBTN_Click(sender As Object, e As EventArgs) Handles PCXBTN.Click
        PCX.ShowDialog()
    End Sub

    Private Sub VButton5_Click(sender As Object, e As EventArgs) Handles VButton5.Click

        TGA.ShowDialog()

    End Sub

    Private Sub VButton8_Click(sender As Object, e As EventArgs) Handles VButton8.Click

        RAW.ShowDialog()

    End Sub

    ''' <summary>
    ''' Each FileOk runs only after the user confirms a name. Each one adds its own extension the
    ''' same way. GDI+ has no PCX, TGA or RAW encoder, so those three keep the image's own format.
    ''' </summary>
    Private Sub PNG_FileOk(sender As Object, e As CancelEventArgs) Handles PNG.FileOk
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Save(PNG.FileName & ".png", Imaging.ImageFormat.Png)
    End Sub

    Private Sub GIF_FileOk(sender As Object, e As CancelEventArgs) Handles GIF.FileOk
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Save(GIF.FileName & ".gif", Imaging.ImageFormat.Gif)
    End Sub

    Private Sub TIFF_FileOk(sender As Object, e As CancelEventArgs) Handles TIFF.FileOk
        ' Mono's TIFF encoder takes no indexed pixel format (a GIF's, say), so a full-colour copy is written.
        If PictureBox1.Image Is Nothing Then Exit Sub
        Using copy As New Bitmap(PictureBox1.Image)
            copy.Save(TIFF.FileName & ".tiff", Imaging.ImageFormat.Tiff)
        End Using

    End Sub

    Private Sub PCX_FileOk(sender As Object, e As CancelEventArgs) Handles PCX.FileOk
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Save(PCX.FileName & ".pcx")

    End Sub

    Private Sub TGA_FileOk(sender As Object, e As CancelEventArgs) Handles TGA.FileOk
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Save(TGA.FileName & ".tga")

    End Sub

    Private Sub RAW_FileOk(sender As Object, e As CancelEventArgs) Handles RAW.FileOk
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Save(RAW.FileName & ".raw")

    End Sub

    Private Sub VButton6_Click(sender As Object, e As EventArgs) Handles VButton6.Click
        If PictureBox1.Image IsNot Nothing Then My.Computer.Clipboard.SetImage(PictureBox1.Image)

    End Sub

    Private Sub CopyImageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyImageToolStripMenuItem.Click
        If PictureBox1.Image IsNot Nothing Then My.Computer.Clipboard.SetImage(PictureBox1.Image)

    End Sub

    Private Sub IMGlocation_Click(sender As Object, e As EventArgs) Handles IMGlocation.Click
        Try
            ' Selects the whole location so it can be copied in one step.
            IMGlocation.SelectAll()


        Catch ex As Exception

        End Try

    End Sub

    Private Sub IMGlocation_TextChanged(sender As Object, e As EventArgs) Handles IMGlocation.TextChanged

    End Sub
End Class
