Imports System.Drawing.Imaging
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Every test class runs in this collection, which closes the program's windows and ends the
''' UI thread after the last test.</summary>
<CollectionDefinition("UI")>
Public Class UiCollection
    Implements ICollectionFixture(Of UiCollection.Session)

    Public Class Session
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
            Ui.Finish()
        End Sub
    End Class
End Class

''' <summary>Runs test code on one UI thread, where the program's default form instances live, and
''' works the program's windows as a user does.</summary>
Friend Module Ui
    Private ReadOnly host As Control = StartHost()
    Private uiThread As Thread

    Private Function StartHost() As Control
        Dim ready As New ManualResetEventSlim()
        Dim made As Control = Nothing
        Dim thread As New Thread(Sub()
                                     made = New Control()
                                     made.CreateControl()
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.Wait()
        uiThread = thread
        Return made
    End Function

    Public Sub Finish()
        host.Invoke(Sub()
                        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
                            window.Dispose()
                        Next
                        host.Dispose()
                        Application.ExitThread()
                    End Sub)
        uiThread.Join()
    End Sub

    Public Sub Run(action As Action)
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps messages until the condition holds or the time runs out.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 5000) As Boolean
        Dim clock = Stopwatch.StartNew()
        While Not condition() AndAlso clock.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>Runs action and hands the first modal window that it opens to reply, which must close it.</summary>
    Public Function Answer(action As Action, reply As Action(Of Form)) As Form
        Dim known = Application.OpenForms.Cast(Of Form)().ToList()
        Dim seen As Form = Nothing
        Dim watch As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   Dim opened = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso Not known.Contains(f))
                                   If opened Is Nothing OrElse seen IsNot Nothing Then Return
                                   seen = opened
                                   watch.Stop()
                                   reply(opened)
                               End Sub
        watch.Start()
        Try
            action()
        Finally
            watch.Dispose()
        End Try
        Return seen
    End Function

    Public ReadOnly Property Forms As Global.WebSave.My.MyProject.MyForms
        Get
            Return Global.WebSave.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The program's main window, opened as the program opens it, its copyright notice closed.</summary>
    Public Function MainWindow() As Global.WebSave.Form1
        Dim window = Forms.Form1
        If Not window.Visible Then Answer(AddressOf window.Show, Sub(box) box.Close())
        Return window
    End Function

    ''' <summary>Clicks a button as a user does, after opening the ribbon tab that holds it.</summary>
    Public Sub Click(button As Button)
        Dim page = button.Parent
        While page IsNot Nothing AndAlso Not TypeOf page Is TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        button.PerformClick()
    End Sub

    ''' <summary>Raises a control's event through its own On... method, as a key press or click does.</summary>
    Public Sub Raise(target As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Types a path into a file dialog's name box and confirms it.</summary>
    Public Sub ChooseFile(dialog As Form, path As String)
        dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>Loads a page through the address box and the Go button.</summary>
    Public Sub Go(window As Global.WebSave.Form1, page As String)
        window.TextBox1.Text = page
        Click(window.VButton6)
    End Sub

    ''' <summary>A new folder holding pictures.html (three images, elements without a usable src, a
    ''' script), plain.html, and the images a.png, pics/b.gif and c.jpg.</summary>
    Public Function NewSite() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "pics"))
        File.WriteAllText(Path.Combine(folder, "pictures.html"), "<html><head><title>Pictures</title></head><body><p>Pictures</p>" &
            "<img src=""a.png""><div>no source</div><img src=""pics/b.gif""><img src=""c.jpg""><img src=""XYZ.png""><img src="""">" &
            "<script src=""http://example.invalid/s.js""></script></body></html>")
        File.WriteAllText(Path.Combine(folder, "plain.html"), "<html><body><p>plain</p></body></html>")
        WriteImage(Path.Combine(folder, "a.png"), 30, 20, ImageFormat.Png)
        WriteImage(Path.Combine(folder, "pics", "b.gif"), 40, 25, ImageFormat.Gif)
        WriteImage(Path.Combine(folder, "c.jpg"), 50, 35, ImageFormat.Jpeg)
        Return folder
    End Function

    Private Sub WriteImage(file As String, width As Integer, height As Integer, format As ImageFormat)
        Using picture As New Bitmap(width, height), paint = Graphics.FromImage(picture)
            paint.Clear(Color.SteelBlue)
            picture.Save(file, format)
        End Using
    End Sub

    Public Function Address(file As String) As String
        Return New Uri(file).AbsoluteUri
    End Function
End Module
