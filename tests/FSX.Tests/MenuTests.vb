''' <summary>
''' Clicks two menu items on a freshly opened form: the version item must open exactly one message
''' box whose text starts with the version string, and the exit item must leave the form disposed.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub VersionShowsTheVersionMessage()
        Using form = OpenForm()
            Dim shown As New List(Of String)
            ClickAndAnswer(AddressOf form.ToolStripHelpVersion.PerformClick, ReadMessage(shown))
            Assert.StartsWith("FSX Ver 2.1", shown.Single())
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Using form = OpenForm()
            form.ToolStripFileAppClose.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

End Class
