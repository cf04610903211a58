''' <summary>
''' Opens the about box from the fourth episode's main form and reads its title and version labels.
''' It checks them against the application's assembly info, with the version label expected to read
''' "Version " followed by the full version string.
''' </summary>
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
                   Assert.Equal(MyProject.Application.Info.Title, title)
                   Assert.Equal("Version " & MyProject.Application.Info.Version.ToString(), version)
               End Sub)
    End Sub

End Class
