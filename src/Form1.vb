''' <summary>
''' A text editor form that stores its contents in .cce files on the shared desktop folder,
''' replacing each lowercase letter a–z and the space with its own symbol. Saving and the Encode
''' menu run the letter-to-symbol chain; opening and the Decode menu run the reverse chain over the
''' same 27 pairs, so a saved file reads back as the text it was saved from. Names come from the
''' modal dialogs Dialog2 (save) and Dialog3 (open); Encode and Decode only preview their result in
''' Dialog4 and leave the editor text as it is. The remaining menu items pass straight to the rich
''' text box's own edit commands.
''' </summary>
Public Class Form1

    Private Sub open_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles open.Click

        Dim str As String = ""
        ' The modal dialog must close before its DialogResult and text box are read on the next
        ' lines.
        Dialog3.ShowDialog()
        ' Cancel leaves the editor as it is. On OK the name comes from Dialog3's text box; the
        ' desktop folder and the .cce extension are always added here.
        If Dialog3.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim Datei As String = "C:\Documents and Settings\All Users\Desktop\" & Dialog3.TextBox1.Text & ".cce"
        ' A missing file is caught here rather than by an exception from the read below.
        Dim Vorhanden As Boolean = My.Computer.FileSystem.FileExists(Datei)
        If Vorhanden = True Then
            ' The editor briefly holds the stored symbol text, and the chain below decodes it in
            ' place.
            rtb.Text = My.Computer.FileSystem.ReadAllText(Datei)
        Else
            MsgBox("File: NOT FOUND!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' No symbol here is a lowercase letter or a space, so no step undoes an earlier one and
        ' the order of the chain does not change the result. Uppercase letters, digits and other
        ' characters are left unchanged.
        str = rtb.Text.Replace("§", "a")
        str = str.Replace("╪", "b")
        str = str.Replace("╚", "c")
        str = str.Replace("╬", "d")
        str = str.Replace("☻", "e")
        str = str.Replace("σ", "f")
        str = str.Replace("┼", "g")
        str = str.Replace("░", "h")
        str = str.Replace("╢", "i")
        str = str.Replace("╫", "j")
        str = str.Replace("¼", "k")
        str = str.Replace("▒", "l")
        str = str.Replace("$", "m")
        str = str.Replace("═", "n")
        str = str.Replace("→", "o")
        str = str.Replace("⌐", "p")
        str = str.Replace("╩", "q")
        str = str.Replace("╛", "r")
        str = str.Replace("ⁿ", "s")
        str = str.Replace("╠", "t")
        str = str.Replace("½", "u")
        str = str.Replace("╔", "v")
        str = str.Replace("∟", "w")
        str = str.Replace("Γ", "x")
        str = str.Replace("╞", "y")
        str = str.Replace("█", "z")
        str = str.Replace("Φ", " ")

        ' The decoded text replaces the whole editor contents in one assignment.
        rtb.Text = str

    End Sub

    Private Sub save_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles save.Click

        Dim str As String
        ' The editor text itself is never changed; only the local copy is encoded. Like the open
        ' chain, no symbol is a letter or a space, so each replacement sees only the original
        ' letters, for example "ab c" becomes the symbols for a, b, space and c in that order.
        str = rtb.Text.Replace("a", "§")
        str = str.Replace("b", "╪")
        str = str.Replace("c", "╚")
        str = str.Replace("d", "╬")
        str = str.Replace("e", "☻")
        str = str.Replace("f", "σ")
        str = str.Replace("g", "┼")
        str = str.Replace("h", "░")
        str = str.Replace("i", "╢")
        str = str.Replace("j", "╫")
        str = str.Replace("k", "¼")
        str = str.Replace("l", "▒")
        str = str.Replace("m", "$")
        str = str.Replace("n", "═")
        str = str.Replace("o", "→")
        str = str.Replace("p", "⌐")
        str = str.Replace("q", "╩")
        str = str.Replace("r", "╛")
        str = str.Replace("s", "ⁿ")
        str = str.Replace("t", "╠")
        str = str.Replace("u", "½")
        str = str.Replace("v", "╔")
        str = str.Replace("w", "∟")
        str = str.Replace("x", "Γ")
        str = str.Replace("y", "╞")
        str = str.Replace("z", "█")
        str = str.Replace(" ", "Φ")

        ' The text is encoded before the name is asked for, so a cancelled dialog simply drops the
        ' encoded copy.
        Dialog2.ShowDialog()

        If Dialog2.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites any existing file of the same name instead of appending to
            ' it.
            ' A name that the file system refuses, or a folder that is missing or read-only, is
            ' reported and the editor keeps its text.
            Try
                ' The path is built like the one in open_Click, so a name saved here opens again
                ' when the same name is typed there.
                My.Computer.FileSystem.WriteAllText("C:\Documents and Settings\All Users\Desktop\" & Dialog2.TextBox1.Text & ".cce", str, False)
            Catch
                MsgBox("File: NOT SAVED!", MsgBoxStyle.Critical)
            End Try
        Else
            Exit Sub
        End If

    End Sub

    Private Sub close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close.Click
        ' MyBase.Close closes this form through the standard Form close path.
        MyBase.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        ' Undo, Redo, Cut, Copy, Paste and Select All act on the rich text box's own buffer and
        ' the system clipboard, with no encoding involved.
        rtb.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        rtb.Redo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        rtb.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        rtb.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        rtb.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        rtb.SelectAll()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' Dialog1 is only shown modally; this handler reads nothing back from it.
        Dialog1.ShowDialog()
    End Sub

    Private Sub EncodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncodeToolStripMenuItem.Click
        Dim str As String
        ' Same chain as in save_Click, but the result is only shown, not written to a file.
        str = rtb.Text.Replace("a", "§")
        str = str.Replace("b", "╪")
        str = str.Replace("c", "╚")
        str = str.Replace("d", "╬")
        str = str.Replace("e", "☻")
        str = str.Replace("f", "σ")
        str = str.Replace("g", "┼")
        str = str.Replace("h", "░")
        str = str.Replace("i", "╢")
        str = str.Replace("j", "╫")
        str = str.Replace("k", "¼")
        str = str.Replace("l", "▒")
        str = str.Replace("m", "$")
        str = str.Replace("n", "═")
        str = str.Replace("o", "→")
        str = str.Replace("p", "⌐")
        str = str.Replace("q", "╩")
        str = str.Replace("r", "╛")
        str = str.Replace("s", "ⁿ")
        str = str.Replace("t", "╠")
        str = str.Replace("u", "½")
        str = str.Replace("v", "╔")
        str = str.Replace("w", "∟")
        str = str.Replace("x", "Γ")
        str = str.Replace("y", "╞")
        str = str.Replace("z", "█")
        str = str.Replace(" ", "Φ")
        ' Dialog4's text box is filled before ShowDialog so the encoded text is visible as soon as
        ' the dialog opens.
        Dialog4.RichTextBox1.Text = str
        Dialog4.ShowDialog()
    End Sub

    Private Sub DecodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecodeToolStripMenuItem.Click
        Dim str As String
        ' Same reverse chain as in open_Click, applied to whatever the editor currently holds
        ' instead of a file.
        str = rtb.Text.Replace("§", "a")
        str = str.Replace("╪", "b")
        str = str.Replace("╚", "c")
        str = str.Replace("╬", "d")
        str = str.Replace("☻", "e")
        str = str.Replace("σ", "f")
        str = str.Replace("┼", "g")
        str = str.Replace("░", "h")
        str = str.Replace("╢", "i")
        str = str.Replace("╫", "j")
        str = str.Replace("¼", "k")
        str = str.Replace("▒", "l")
        str = str.Replace("$", "m")
        str = str.Replace("═", "n")
        str = str.Replace("→", "o")
        str = str.Replace("⌐", "p")
        str = str.Replace("╩", "q")
        str = str.Replace("╛", "r")
        str = str.Replace("ⁿ", "s")
        str = str.Replace("╠", "t")
        str = str.Replace("½", "u")
        str = str.Replace("╔", "v")
        str = str.Replace("∟", "w")
        str = str.Replace("Γ", "x")
        str = str.Replace("╞", "y")
        str = str.Replace("█", "z")
        str = str.Replace("Φ", " ")
        ' The decoded result goes only to Dialog4, so the editor keeps its current text.
        Dialog4.RichTextBox1.Text = str
        Dialog4.ShowDialog()
    End Sub
End Class
