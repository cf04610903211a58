Public Class AboutTests

    <Fact>
    Sub AboutShowsTitleAndVersionOfTheProgram()
        UI.Run(Sub()
                   Dim main = MyProject.Forms.Keen4MainForm
                   Dim about = MyProject.Forms.AboutBox
                   Dim title = "", version = ""
                   UI.Answer(about, Sub()
                                        title = about.LabelTitle.Text
                                        version = about.LabelVersion.Text
                                    End Sub)
                   UI.Press(main, main.AboutToolStripMenuItem)
                   Assert.Equal("The Neural Stunner", title)
                   Assert.Equal("Version 1.0.0.0", version)
               End Sub)
    End Sub

End Class
