Namespace Bexitor
    Public Class Form1

        ''' <summary>
        ''' Discards the whole text without asking, and leaves the file names held by both dialogs
        ''' as they were.
        ''' </summary>
        Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
            TextBox1.Clear()
        End Sub

        Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
            ' Only opens the dialog. The file is read in OpenFileDialog1_FileOk, which runs only
            ' when a name is accepted, so cancelling leaves the text untouched.
            OpenFileDialog1.ShowDialog()
        End Sub

        Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
            ' Replaces all text with the file's contents. ReadAllText detects the encoding from a
            ' byte order mark and reads UTF-8 otherwise.
            TextBox1.Text = System.IO.File.ReadAllText(OpenFileDialog1.FileName)
        End Sub

        Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
            ' Writing is likewise deferred to SaveFileDialog1_FileOk.
            SaveFileDialog1.ShowDialog()
        End Sub

        Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
            ' Creates or overwrites the chosen file, writing UTF-8 without a byte order mark.
            System.IO.File.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text)
        End Sub

        Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
            ' Cut, Copy and Paste act on the current selection through the system clipboard. With
            ' nothing selected, Cut changes nothing.
            TextBox1.Cut()
        End Sub

        Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
            TextBox1.Copy()
        End Sub

        Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
            ' Replaces the selection, or inserts at the caret when the selection is empty.
            TextBox1.Paste()
        End Sub

        Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
            TextBox1.SelectAll()
        End Sub

    End Class
End Namespace
