''' <summary>
''' Answers each open-file dialog through ClickAndAnswer and ChooseFile, so every click waits on a
''' real modal dialog. The left player takes its file from both the button and the menu item, and
''' its group box caption ends with the file name; a cancelled dialog leaves the URL and caption as
''' they were. The right player first refuses with one fixed message box and keeps an empty URL
''' while the left has no file. Once the left URL is set directly, the right opens and cancels the
''' same way.
''' </summary>
Public Class OpenFileTests

    <Fact>
    Public Sub TheLeftVideoOpensByButtonAndMenu()
        Dim first = VideoFile("run1.mp4"), second = VideoFile("run2.mp4")
        Using form = OpenForm()
            ClickAndAnswer(AddressOf form.ButtonOpenFile1.PerformClick, ChooseFile(first))
            Assert.Equal(first, form.AxWindowsMediaPlayer1.URL)
            Assert.EndsWith("run1.mp4", form.GroupBox1.Text)

            ClickAndAnswer(AddressOf form.Control1ToolStripMenuItem.PerformClick, ChooseFile(second))
            Assert.Equal(second, form.AxWindowsMediaPlayer1.URL)

            ClickAndAnswer(AddressOf form.ButtonOpenFile1.PerformClick, ChooseFile(Nothing))
            Assert.Equal(second, form.AxWindowsMediaPlayer1.URL)
            Assert.EndsWith("run2.mp4", form.GroupBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheRightVideoOpensOnlyAfterTheLeft()
        Dim video = VideoFile("run2.mp4")
        Using form = OpenForm()
            Dim shown As New List(Of String)
            ClickAndAnswer(AddressOf form.ButtonOpenFile2.PerformClick, ReadMessage(shown))
            Assert.Equal({"左側のControl1への動画指定を優先してください。"}, shown)
            Assert.Equal("", form.AxWindowsMediaPlayer2.URL)

            form.AxWindowsMediaPlayer1.URL = VideoFile("run1.mp4")
            ClickAndAnswer(AddressOf form.Control2ToolStripMenuItem.PerformClick, ChooseFile(video))
            Assert.Equal(video, form.AxWindowsMediaPlayer2.URL)
            Assert.EndsWith("run2.mp4", form.GroupBox2.Text)

            ClickAndAnswer(AddressOf form.ButtonOpenFile2.PerformClick, ChooseFile(Nothing))
            Assert.Equal(video, form.AxWindowsMediaPlayer2.URL)
            Assert.EndsWith("run2.mp4", form.GroupBox2.Text)
        End Using
    End Sub

End Class
