Imports System.IO
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms
Imports CcEncoder.My
Imports Xunit

' Each job is driven through Form1's menus on a thread of its own, so that every test gets its
' own default instances of Form1 and the dialogs, as the program makes them.
Public Class JobTests

    Public Sub New()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Directory.SetCurrentDirectory(dir)
    End Sub

    Private Shared Sub OnUiThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithMenusImagesAndIcon()
        Dim title As String = Nothing, menus As String = Nothing, images As Boolean, icon As Boolean
        OnUiThread(Sub()
                       Dim form As Form1 = MyProject.Forms.Form1
                       AddHandler form.Shown, Sub()
                                                  title = form.Text
                                                  menus = String.Join(",", From item As ToolStripItem In form.MenuStrip1.Items Select item.Text)
                                                  images = {form.open, form.save, form.InfoToolStripMenuItem, form.UndoToolStripMenuItem, form.RedoToolStripMenuItem, form.CutToolStripMenuItem, form.CopeToolStripMenuItem, form.PasteToolStripMenuItem}.All(Function(item) item.Image IsNot Nothing)
                                                  icon = form.Icon IsNot Nothing
                                                  DirectCast(form, Form).Close()
                                              End Sub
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
                       form.close.PerformClick()
                       Assert.True(form.IsDisposed)
                   End Sub)
    End Sub

End Class
