''' <summary>
''' Dialog that writes an HTML anchor into Form1's RichTextBox at its current selection.
''' </summary>
Public Class link


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Replaces any selected text; TextBox1 "a.htm" and TextBox2 "Home" give <a
        ' href="a.htm">Home</a>.
        Form1.RichTextBox1.SelectedText = "<a href=""" & TextBox1.Text & """>" & TextBox2.Text & "</a>"
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
