Imports System.ComponentModel
Imports System.Reflection

''' <summary>The program starts, and the Help tab opens the First Start Guide and About.</summary>
<Collection("UI")>
Public Class StartTests
    ''' <summary>
    ''' Subclass of the program's application class, so a test can reach its protected main-form
    ''' setup.
    ''' </summary>
    Private Class Starter
        Inherits Global.WebSave.My.MyApplication

        ''' <summary>
        ''' Calls the program's own setup and returns the form it stored as MainForm, without
        ''' running the application's message loop.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub ProgramOpensTheMainWindowAfterTheCopyrightNotice()
        Ui.Run(Sub()
                   ' Clears the default Form1 instance, so the Assert.Same below shows that setup
                   ' hands back the default instance rather than a separate form.
                   Ui.Forms.Form1 = Nothing
                   Dim window = CType(New Starter().CreateMainForm(), Global.WebSave.Form1)
                   Assert.Same(Ui.Forms.Form1, window)
                   Dim notice As String = Nothing
                   ' Show runs inside Answer, which hands the first new modal window to the reply;
                   ' the reply reads that window's non-public msgbox_text field by reflection and
                   ' closes it so Show can return.
                   Dim box = Ui.Answer(AddressOf window.Show, Sub(shown)
                                                                  notice = shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(shown)
                                                                  shown.Close()
                                                              End Sub)
                   ' A non-null result proves that a modal window opened while Show ran.
                   Assert.NotNull(box)
                   Assert.StartsWith("If you use any of the images you download", notice)
                   Assert.True(window.Visible)
                   Assert.Equal("Galdevan Catcher", window.Text)
                   Assert.True(Ui.Forms.Form1.Timer1.Enabled)
                   ' The start page can't be reached here: it shows as an error page under its address.
                   Assert.Equal("http://www.google.co.uk/", window.TextBox1.Text)
                   Assert.Contains("This page can't be displayed", window.WebBrowser.Document.Body.InnerHtml)
               End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartGuideShowsTheGuideFromItsResources()
        Ui.Run(Sub()
                   ' Click first selects the ribbon tab that holds the button, then clicks it.
                   Ui.Click(Ui.MainWindow().VButton15)
                   Dim guide = Ui.Forms.First_Start_Guide
                   Try
                       Assert.True(guide.Visible)
                       ' Compares the label with the form's own resource string, so a change to
                       ' the resources is not reported as a failure.
                       Assert.Equal(New ComponentResourceManager(GetType(Global.WebSave.First_Start_Guide)).GetString("Label1.Text"), guide.Label1.Text)
                       Assert.Contains("Get Elements", guide.Label1.Text)
                       Assert.NotNull(guide.Icon)
                   Finally
                       ' Closing in Finally keeps a failed assertion from leaving the window open
                       ' for later tests on the same UI thread.
                       guide.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutButtonOpensAbout()
        Ui.Run(Sub()
                   Ui.Click(Ui.MainWindow().VButton16)
                   Dim about = Ui.Forms.About
                   Try
                       Assert.True(about.Visible)
                       Assert.StartsWith("This program is made by Galdevan.", about.Label1.Text)
                   Finally
                       about.Close()
                   End Try
               End Sub)
    End Sub
End Class
