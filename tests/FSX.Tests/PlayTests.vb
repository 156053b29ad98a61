''' <summary>
''' Treats the play button as a toggle over both players and lets time pass with Pump. Checking
''' RadioButton2 makes the next play click set both rates to 0.5, so about a second pumped reads 0.4
''' to 0.8 in the main time box, with each player's box within 0.15 of it; unchecked, both rates are
''' 1.0. A pausing click turns the caption back to PLAY and freezes all three boxes, each player's
''' box equal to FormatTime of its position, and stop resets the main box to "0". If either player
''' lacks a file, both stay at 1.0 and RateEnabled shows a notice, which is empty when both have
''' files.
''' </summary>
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

    <Fact>
    Public Sub PlayAndPauseDriveBothPlayersAtTheChosenRate()
        Using form = OpenForm()
            Dim left = form.AxWindowsMediaPlayer1, right = form.AxWindowsMediaPlayer2
            left.URL = VideoFile("run1.mp4")
            right.URL = VideoFile("run2.mp4")

            form.ButtonPlay.PerformClick()
            Assert.Equal({1.0, 1.0}, {left.settings.rate, right.settings.rate})
            Assert.Equal("", form.RateEnabled.Text)
            Pump(200)
            form.ButtonPlay.PerformClick()
            Assert.Equal("PLAY", form.ButtonPlay.Text)
            Assert.Equal(form.FormatTime(left.Ctlcontrols.currentPosition), CDbl(form.TimeTextBox1.Text))
            Assert.Equal(form.FormatTime(right.Ctlcontrols.currentPosition), CDbl(form.TimeTextBox2.Text))
            Assert.InRange(left.Ctlcontrols.currentPosition, 0.15, 1.0)

            form.RadioButton2.Checked = True
            form.ButtonPlay.PerformClick()
            Assert.Equal({0.5, 0.5}, {left.settings.rate, right.settings.rate})
            Assert.Equal("PAUSE", form.ButtonPlay.Text)
        End Using
    End Sub

    <Fact>
    Public Sub APlayerWithoutAFileKeepsBothAtNormalRate()
        Using form = OpenForm()
            form.AxWindowsMediaPlayer1.URL = VideoFile("run1.mp4")
            form.RadioButton2.Checked = True
            form.ButtonPlay.PerformClick()
            Assert.Equal({1.0, 1.0}, {form.AxWindowsMediaPlayer1.settings.rate, form.AxWindowsMediaPlayer2.settings.rate})
            Assert.Equal("スロー再生不能File", form.RateEnabled.Text)
        End Using
    End Sub

End Class
