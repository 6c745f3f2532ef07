<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub StartShowsTheDefaultForm1WithItsEditor()
        Dim mainIsDefault As Boolean, holdsEditor As Boolean
        ' Starts as Nothing so the lambda can name itself and unhook, so it runs only on the first
        ' idle.
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub()
                     RemoveHandler Application.Idle, onIdle
                     Dim shown As Form = Application.OpenForms(0)
                     ' Results go to locals because the asserts run only after Run returns, once
                     ' the shown form is closed.
                     mainIsDefault = shown Is MyProject.Forms.Form1
                     holdsEditor = shown.Controls.Contains(MyProject.Forms.Form1.RichTextBox1)
                     shown.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        MyProject.Application.Run(New String() {})
        Assert.True(mainIsDefault)
        Assert.True(holdsEditor)
    End Sub

End Class
