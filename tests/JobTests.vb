Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms
Imports CcEncoder.My
Imports Xunit

' Each job is driven through Form1's menus on a thread of its own, so that every test gets its
' own default instances of Form1 and the dialogs, as the program makes them.
Public Class JobTests

    ''' <summary>
    ''' The save and open round trip must give this text back unchanged, character for character.
    ''' </summary>
    Const Plain As String = "the quick brown fox jumps over the lazy dog ABC123"
    ''' <summary>
    ''' This is the expected result of encoding Plain, and it is compared both with Dialog4's text
    ''' and with the saved file, so the encoder, the file writer and the decoder must all agree on
    ''' it exactly.
    ''' </summary>
    Const Encoded As String = "╠░☻Φ╩½╢╚¼Φ╪╛→∟═Φσ→ΓΦ╫½$⌐ⁿΦ→╔☻╛Φ╠░☻Φ▒§█╞Φ╬→┼ΦABC123"
    ''' <summary>
    ''' File names are joined straight onto this folder with ".cce" appended, so the trailing
    ''' backslash is needed. The folder is fixed and shared by every test, so files written here
    ''' outlast the test that wrote them.
    ''' </summary>
    Const Desktop As String = "C:\Documents and Settings\All Users\Desktop\"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own empty temporary folder
    ''' as the process's current directory, and any relative path resolves there.
    ''' </summary>
    Public Sub New()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Directory.SetCurrentDirectory(dir)
    End Sub

    ''' <summary>
    ''' The body runs on a fresh thread, and Join waits for it to end. Any exception is captured and
    ''' rethrown on the test thread with its original stack, so a failed assertion inside body fails
    ''' the test instead of ending the process as an unhandled thread exception.
    ''' </summary>
    Private Shared Sub OnUiThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        ' This must be set before Start. STA is needed for WinForms dialogs and the clipboard.
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Shows Form1 with the given text in its editor, runs the test's clicks, then closes it.
    Private Shared Sub WithForm1(ByVal text As String, ByVal clicks As Action(Of Form1))
        OnUiThread(Sub()
                       ' This is the thread's default instance, the same one the program's menus
                       ' reach through My.Forms.
                       Dim form As Form1 = MyProject.Forms.Form1
                       form.Show()
                       form.rtb.Text = text
                       clicks(form)
                       ' Form1 has a menu item field named close, and VB names are
                       ' case-insensitive, so the cast is needed to reach Form.Close.
                       DirectCast(form, Form).Close()
                   End Sub)
    End Sub

    ' Answers a file name dialog as a person would, once it is shown.
    Private Shared Sub AnswerName(ByVal box As TextBox, ByVal name As String, ByVal button As Button)
        ' The handler must be attached before the menu click, because the click blocks while the
        ' dialog is shown modally. Shown fires inside that modal loop, so clicking the button
        ' there closes the dialog and lets the click return.
        AddHandler button.FindForm().Shown, Sub()
                                                box.Text = name
                                                button.PerformClick()
                                            End Sub
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithMenusImagesAndIcon()
        ' The Shown handler fills these on the UI thread, and they are read only after the thread
        ' has been joined.
        Dim title As String = Nothing, menus As String = Nothing, images As Boolean, icon As Boolean
        OnUiThread(Sub()
                       Dim form As Form1 = MyProject.Forms.Form1
                       AddHandler form.Shown, Sub()
                                                  title = form.Text
                                                  ' Joins the top-level menu texts in menu-strip
                                                  ' order, for example "File,Edit,Code".
                                                  menus = String.Join(",", From item As ToolStripItem In form.MenuStrip1.Items Select item.Text)
                                                  ' Every one of these eight items must carry an image
                                                  ' for the result to be True.
                                                  images = {form.open, form.save, form.InfoToolStripMenuItem, form.UndoToolStripMenuItem, form.RedoToolStripMenuItem, form.CutToolStripMenuItem, form.CopyToolStripMenuItem, form.PasteToolStripMenuItem}.All(Function(item) item.Image IsNot Nothing)
                                                  icon = form.Icon IsNot Nothing
                                                  ' Closing the startup form ends Application.Run
                                                  ' below. The cast avoids the close field.
                                                  DirectCast(form, Form).Close()
                                              End Sub
                       ' This runs the program's own startup, which must show this same default
                       ' Form1 for the Shown handler above to fire. An empty argument list is
                       ' passed.
                       MyProject.Application.Run(New String() {})
                   End Sub)
        Assert.Equal("CcEncoder", title)
        Assert.Equal("File,Edit,Code", menus)
        Assert.True(images)
        Assert.True(icon)
    End Sub

    <Fact>
    Public Sub ExitClosesForm1()
        OnUiThread(Sub()
                       Dim form As Form1 = MyProject.Forms.Form1
                       form.Show()
                       ' A form opened with Show is disposed when it closes, so IsDisposed shows
                       ' that the Exit item closed the form.
                       form.close.PerformClick()
                       Assert.True(form.IsDisposed)
                   End Sub)
    End Sub

    ' Clicks the item and returns the text of the message box that it shows, closing the box.
    Private Shared Function MessageOf(ByVal item As ToolStripMenuItem) As String
        Dim message As String = Nothing
        ' The message box is modal and blocks PerformClick. This timer ticks on the UI thread's
        ' message loop, which the box keeps pumping, so each tick can look for the box every 50
        ' ms.
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       ' Mono's message box keeps the text it shows in a private field.
                                       Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If text IsNot Nothing Then
                                           ' The timer is stopped before Close so that a later
                                           ' tick cannot catch the same box again.
                                           timer.Stop()
                                           message = CStr(text.GetValue(box))
                                           box.Close()
                                           ' The loop is left right after Close, so the
                                           ' enumeration of OpenForms does not go on over a
                                           ' changed collection.
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        item.PerformClick()
        ' If no box ever appeared, message stays Nothing and the caller's assertion fails.
        timer.Dispose()
        Return message
    End Function

    <Fact>
    Public Sub SaveWritesTheEncodedTextOnOkNothingOnCancelAndReportsAFailure()
        WithForm1(Plain, Sub(form)
                             ' OK with "note" should write Desktop\note.cce holding Encoded, while
                             ' the editor keeps the plain text.
                             AnswerName(MyProject.Forms.Dialog2.TextBox1, "note", MyProject.Forms.Dialog2.OK_Button)
                             form.save.PerformClick()
                             Assert.Equal(Encoded, File.ReadAllText(Desktop & "note.cce"))
                             Assert.Equal(Plain, form.rtb.Text)
                         End Sub)
        WithForm1(Plain, Sub(form)
                             ' Cancel must leave no "dropped.cce" behind.
                             AnswerName(MyProject.Forms.Dialog2.TextBox1, "dropped", MyProject.Forms.Dialog2.Cancel_Button)
                             form.save.PerformClick()
                             Assert.False(File.Exists(Desktop & "dropped.cce"))
                         End Sub)
        WithForm1(Plain, Sub(form)
                             ' The slashes point into folders that do not exist, so the write
                             ' fails. Form1 must report this with a message box rather than
                             ' throwing.
                             AnswerName(MyProject.Forms.Dialog2.TextBox1, "no/such/folder", MyProject.Forms.Dialog2.OK_Button)
                             Assert.Equal("File: NOT SAVED!", MessageOf(form.save))
                             Assert.Equal(Plain, form.rtb.Text)
                         End Sub)
    End Sub

    <Fact>
    Public Sub OpenDecodesTheSavedFileOnOkOnlyAndReportsAMissingOne()
        WithForm1(Plain, Sub(form)
                             AnswerName(MyProject.Forms.Dialog2.TextBox1, "note", MyProject.Forms.Dialog2.OK_Button)
                             form.save.PerformClick()
                             ' The editor is cleared, so the next assertion proves that the text
                             ' came from the file.
                             form.rtb.Text = ""
                             AnswerName(MyProject.Forms.Dialog3.TextBox1, "note", MyProject.Forms.Dialog3.OK_Button)
                             form.open.PerformClick()
                             Assert.Equal(Plain, form.rtb.Text)
                         End Sub)
        ' Starting from Encoded shows that a failed open leaves the editor untouched.
        WithForm1(Encoded, Sub(form)
                               AnswerName(MyProject.Forms.Dialog3.TextBox1, "missing", MyProject.Forms.Dialog3.OK_Button)
                               Assert.Equal("File: NOT FOUND!", MessageOf(form.open))
                               Assert.Equal(Encoded, form.rtb.Text)
                           End Sub)
        ' note.cce may already exist in the shared folder, so an empty editor here shows that
        ' Cancel skipped reading it.
        WithForm1("", Sub(form)
                          AnswerName(MyProject.Forms.Dialog3.TextBox1, "note", MyProject.Forms.Dialog3.Cancel_Button)
                          form.open.PerformClick()
                          Assert.Equal("", form.rtb.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub InfoShowsDialog1()
        WithForm1("", Sub(form)
                          Dim shown As Boolean
                          AddHandler MyProject.Forms.Dialog1.Shown, Sub()
                                                                      shown = True
                                                                      ' Clicking OK ends the modal dialog, so the Info
                                                                      ' click returns. The shown flag proves the dialog
                                                                      ' appeared.
                                                                      MyProject.Forms.Dialog1.OK_Button.PerformClick()
                                                                  End Sub
                          form.InfoToolStripMenuItem.PerformClick()
                          Assert.True(shown)
                      End Sub)
    End Sub

    <Fact>
    Public Sub EditMenuActsOnTheEditorText()
        WithForm1("abc", Sub(form)
                             form.SelectAllToolStripMenuItem.PerformClick()
                             form.CopyToolStripMenuItem.PerformClick()
                             ' This puts the caret after "abc", so pasting the copied "abc" there
                             ' gives "abcabc".
                             form.rtb.Select(3, 0)
                             form.PasteToolStripMenuItem.PerformClick()
                             ' Mono's RichTextBox ends pasted text with a line feed.
                             Dim pasted As String = form.rtb.Text
                             Assert.Equal("abcabc", pasted.TrimEnd())
                             form.SelectAllToolStripMenuItem.PerformClick()
                             ' Cut moves the pasted text to the system clipboard, which is why the
                             ' later paste brings back "abcabc".
                             form.CutToolStripMenuItem.PerformClick()
                             Assert.Equal("", form.rtb.Text)
                             form.UndoToolStripMenuItem.PerformClick()
                             ' This is compared with pasted exactly, including any trailing line
                             ' feed, so Undo must restore the text as it stood before the cut.
                             Assert.Equal(pasted, form.rtb.Text)
                             ' Redo repeats the cut, leaving the editor empty again.
                             form.RedoToolStripMenuItem.PerformClick()
                             Assert.Equal("", form.rtb.Text)
                             form.PasteToolStripMenuItem.PerformClick()
                             Assert.Equal("abcabc", form.rtb.Text.TrimEnd())
                         End Sub)
    End Sub

    ' Clicks Code > Encode or Decode and reads what Dialog4 shows, then closes it with OK.
    Private Shared Function ResultOf(ByVal item As ToolStripMenuItem) As String
        Dim result As String = Nothing
        ' This is the thread's default Dialog4, the one the Code menu shows. The handler is
        ' attached before the click, since the click blocks while the dialog is up.
        Dim dialog As Dialog4 = MyProject.Forms.Dialog4
        AddHandler dialog.Shown, Sub()
                                     ' The text is read in Shown, before OK closes the dialog.
                                     result = dialog.RichTextBox1.Text
                                     dialog.OK_Button.PerformClick()
                                 End Sub
        item.PerformClick()
        Return result
    End Function

    <Fact>
    Public Sub EncodeShowsTheEncodedText()
        WithForm1(Plain, Sub(form)
                             Assert.Equal(Encoded, ResultOf(form.EncodeToolStripMenuItem))
                             ' Encoding only shows its result in Dialog4 and must not change the
                             ' editor.
                             Assert.Equal(Plain, form.rtb.Text)
                         End Sub)
    End Sub

    <Fact>
    Public Sub DecodeShowsThePlainText()
        WithForm1(Encoded, Sub(form)
                               Assert.Equal(Plain, ResultOf(form.DecodeToolStripMenuItem))
                               ' Decoding likewise leaves the editor holding the encoded text.
                               Assert.Equal(Encoded, form.rtb.Text)
                           End Sub)
    End Sub

End Class
