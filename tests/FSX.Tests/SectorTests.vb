''' <summary>
''' Set Start blanks Panel2's passing-time boxes and sector labels, zeroes the "_0" boxes and time
''' boxes, and counts later times from the players' positions at that moment: from 5 and 7, a +0.5
''' step shows 0.5 on both. SetSector fills the next empty one of twelve boxes, and in its label the
''' gap to the box before, and it ignores a full table. Leaving a typed box recomputes its sector
''' (4.5 after 1 gives 3.5) unless the text is not a number. Choosing sector 3 seeks to the start
''' plus the passing time, 1 + 10 = 11, and stop returns there, or to 0 if the entry is blank or
''' nothing is chosen.
''' </summary>
Public Class SectorTests

    <Fact>
    Public Sub SetStartPosClearsTheTablesAndCountsFromTheCurrentPositions()
        Using form = OpenForm()
            form.SecText1_3.Text = "9"
            form.Label1_3.Text = "1.5"
            form.SecText2_12.Text = "30"
            form.Label2_12.Text = "2"
            form.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = 5.0
            form.AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = 7.0

            form.ButtonSetStart.PerformClick()
            For Each box In FindAll(Of TextBox)(form.Panel2)
                Assert.Equal(If(box.Name.EndsWith("_0"), "0", ""), box.Text)
            Next
            For Each label In FindAll(Of Label)(form.Panel2).Where(Function(l) l.Name.Contains("_"))
                Assert.Equal("", label.Text)
            Next
            Assert.Equal({"0", "0", "0"}, {form.TimeTextBox0.Text, form.TimeTextBox1.Text, form.TimeTextBox2.Text})

            form.Button0_p05.PerformClick()
            Assert.Equal(0.5, CDbl(form.TimeTextBox1.Text))
            Assert.Equal(0.5, CDbl(form.TimeTextBox2.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SetSectorTimeFillsTheNextPassingTimeAndItsSector()
        Using form = OpenForm()
            form.ButtonSetStart.PerformClick()
            For n = 1 To 12
                form.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = n * 2.5
                form.SetSector1.PerformClick()
                Assert.Equal(n * 2.5, CDbl(form.Panel2.Controls("SecText1_" & n).Text))
                Assert.Equal(2.5, CDbl(form.Panel2.Controls("Label1_" & n).Text))
            Next
            ' A full table takes no more.
            form.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = 99.0
            form.SetSector1.PerformClick()
            Assert.Equal(30.0, CDbl(form.SecText1_12.Text))

            form.AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = 4.25
            form.SetSector2.PerformClick()
            Assert.Equal(4.25, CDbl(form.SecText2_1.Text))
            Assert.Equal(4.25, CDbl(form.Label2_1.Text))
            Assert.Equal("", form.SecText2_2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingATypedPassingTimeRecomputesTheSectors()
        Using form = OpenForm()
            form.Label1_2.Text = "old"
            form.SecText1_1.Focus()
            form.SecText1_1.Text = "3.25"
            form.SecText1_2.Text = "abc"
            form.SecText1_2.Focus()
            Assert.Equal(3.25, CDbl(form.Label1_1.Text))
            Assert.Equal("old", form.Label1_2.Text)

            form.SecText2_1.Focus()
            form.SecText2_1.Text = "1"
            form.SecText2_2.Text = "4.5"
            form.SecText1_1.Focus()
            Assert.Equal(3.5, CDbl(form.Label2_2.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingASectorOrStopMovesThePlayersToItsPassingTime()
        Using form = OpenForm()
            Dim left = form.AxWindowsMediaPlayer1, right = form.AxWindowsMediaPlayer2
            left.URL = VideoFile("run1.mp4")
            right.URL = VideoFile("run2.mp4")
            left.Ctlcontrols.currentPosition = 1.0
            right.Ctlcontrols.currentPosition = 2.0
            form.ButtonSetStart.PerformClick()
            form.SecText1_3.Text = "10"
            form.SecText2_3.Text = "12.5"

            form.ComboBox1.SelectedIndex = 3
            Assert.Equal(11.0, left.Ctlcontrols.currentPosition, 6)
            Assert.Equal(14.5, right.Ctlcontrols.currentPosition, 6)

            form.SecText2_3.Text = ""
            form.ButtonPlay.PerformClick()
            Pump(200)
            form.ButtonStop.PerformClick()
            Pump(200)
            Assert.Equal(11.0, left.Ctlcontrols.currentPosition, 6)
            ' The blank entry leaves the stopped player at its start.
            Assert.Equal(0.0, right.Ctlcontrols.currentPosition, 6)
            Assert.Equal("0", form.TimeTextBox0.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StopWithNothingChosenMovesNeitherPlayer()
        Using form = OpenForm()
            form.AxWindowsMediaPlayer1.URL = VideoFile("run1.mp4")
            form.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = 3.0
            form.ButtonSetStart.PerformClick()
            form.ButtonStop.PerformClick()
            Assert.Equal(0.0, form.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition, 6)
        End Using
    End Sub

    <Fact>
    Public Sub FormatTimeTruncatesTowardNegativeInfinityToMilliseconds()
        Using form As New FSX.FSXForm()
            Assert.Equal(12.345, form.FormatTime(12.3456))
            Assert.Equal(-0.001, form.FormatTime(-0.0004))
        End Using
    End Sub

End Class
