''' <summary>
''' Drives both of Form1's menu items through their default dialog instances and checks the editor
''' text after OK and after Cancel, with every run sharing the default Form1.
''' </summary>
Public Class Form1Tests

    ' Shows the main window with "say hello" and "hello" selected, picks a menu item, presses the
    ' dialog's button as soon as it is shown, and returns the editor's text.
    Private Shared Function Pick(item As Func(Of JuctionHTML.Form1, ToolStripMenuItem), dialog As Form, answer As Button) As String
        Dim main As JuctionHTML.Form1 = MyProject.Forms.Form1
        main.Show()
        main.RichTextBox1.Text = "say hello"
        ' Characters 4 to 8 are "hello", so OK on the paragraph dialog yields "say <p>hello</p>".
        main.RichTextBox1.Select(4, 5)
        ' ShowDialog blocks the menu handler, so the button is pressed from the dialog's Shown
        ' event, which fires inside that modal loop.
        AddHandler dialog.Shown, Sub() answer.PerformClick()
        item(main).PerformClick()
        Pick = main.RichTextBox1.Text
        ' A form closed after ShowDialog is hidden, not disposed; disposing it makes the next
        ' MyProject.Forms access build a fresh instance, which the tests rely on.
        dialog.Dispose()
        main.Close()
    End Function

    <Fact>
    Public Sub LinkInsertsTheAnchorInPlaceOfTheSelectionAndCancelLeavesTheText()
        Dim dialog As JuctionHTML.link = MyProject.Forms.link
        dialog.TextBox1.Text = "docs/user guide.html"
        dialog.TextBox2.Text = "Example"
        Assert.Equal("say <a href=""docs/user guide.html"">Example</a>", Pick(Function(f) f.LinkToolStripMenuItem, dialog, dialog.OK_Button))
        dialog = MyProject.Forms.link
        Assert.Equal("say hello", Pick(Function(f) f.LinkToolStripMenuItem, dialog, dialog.Cancel_Button))
    End Sub

    <Fact>
    Public Sub ParagraphWrapsTheSelectionOnOkOnly()
        Dim dialog As JuctionHTML.paragraph = MyProject.Forms.paragraph
        Assert.Equal("say <p>hello</p>", Pick(Function(f) f.ParagraphToolStripMenuItem, dialog, dialog.OK_Button))
        dialog = MyProject.Forms.paragraph
        Assert.Equal("say hello", Pick(Function(f) f.ParagraphToolStripMenuItem, dialog, dialog.Cancel_Button))
    End Sub

End Class
