Public Class Keen4Tests

    <Fact>
    Sub DumpAddsTxtToANameWithoutExtension()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm
                   Dim dialog = MyProject.Forms.Keen4DumpDialog
                   UI.Click(main, main.DumpButton, dialog, Function()
                                                              dialog.DumpTextBox.Text = "level"
                                                              Return dialog.OK_Button
                                                          End Function)
                   Assert.EndsWith("%dump ""level.txt""" & vbCrLf & vbCrLf, main.MainTextBox.Text)
               End Sub)
    End Sub

End Class
