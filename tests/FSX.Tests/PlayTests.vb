Public Class PlayTests

    <Fact>
    Public Sub PlayCountsTheTimesUpAndPauseHoldsThem()
        Using form = OpenForm()
            form.AxWindowsMediaPlayer1.URL = VideoFile("run1.mp4")
            form.AxWindowsMediaPlayer2.URL = VideoFile("run2.mp4")
            form.RadioButton2.Checked = True

            form.ButtonPlay.PerformClick()
            Pump(1000)
            ' About one second has passed at half speed.
            Dim main = CDbl(form.TimeTextBox0.Text)
            Assert.InRange(main, 0.4, 0.8)
            Assert.InRange(CDbl(form.TimeTextBox1.Text), main - 0.15, main + 0.15)
            Assert.InRange(CDbl(form.TimeTextBox2.Text), main - 0.15, main + 0.15)

            form.ButtonPlay.PerformClick()
            Dim held = {form.TimeTextBox0.Text, form.TimeTextBox1.Text, form.TimeTextBox2.Text}
            Pump(300)
            Assert.Equal(held, {form.TimeTextBox0.Text, form.TimeTextBox1.Text, form.TimeTextBox2.Text})

            form.ButtonStop.PerformClick()
            Assert.Equal("0", form.TimeTextBox0.Text)
        End Using
    End Sub

End Class
