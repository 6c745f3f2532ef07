''' <summary>
''' Menu handlers: the link item shows its dialog and ignores its result, while the paragraph item
''' wraps the selected RichTextBox1 text in p tags when its dialog returns OK.
''' </summary>
Public Class Form1

    Private Sub LinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkToolStripMenuItem.Click
        link.ShowDialog()
    End Sub

    Private Sub ParagraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParagraphToolStripMenuItem.Click
        If paragraph.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectedText = "<p>" & RichTextBox1.SelectedText & "</p>"
        End If
    End Sub

End Class
