Imports AxWMPLib

''' <summary>
''' Checks the eighteen step buttons against Steps, whose six offsets follow the buttons' order from
''' -0.5 to +0.5. With that side's player at 10 and the other at 20, each side's buttons must move
''' only their own player by the offset and show FormatTime of the new position in that side's box,
''' so Button1_m01 leaves 9.9 and 20. The main buttons move both players by the same offset, 10 and
''' 12.3 becoming 10.5 and 12.8 under +0.5, and update both boxes. Positions are compared to six
''' decimal places, so sums such as 12.3 + 0.05 need not be exact.
''' </summary>
Public Class StepTests

    Private Shared ReadOnly Steps As Double() = {-0.5, -0.1, -0.05, 0.05, 0.1, 0.5}

    <Fact>
    Public Sub EachSidesButtonsStepOnlyThatPlayer()
        Using form = OpenForm()
            AssertStepsOnlyOne(form, {form.Button1_m05, form.Button1_m01, form.Button1_m005, form.Button1_p005, form.Button1_p01, form.Button1_p05},
                               form.AxWindowsMediaPlayer1, form.TimeTextBox1, form.AxWindowsMediaPlayer2)
            AssertStepsOnlyOne(form, {form.Button2_m05, form.Button2_m01, form.Button2_m005, form.Button2_p005, form.Button2_p01, form.Button2_p05},
                               form.AxWindowsMediaPlayer2, form.TimeTextBox2, form.AxWindowsMediaPlayer1)
        End Using
    End Sub

    Private Sub AssertStepsOnlyOne(form As FSX.FSXForm, buttons As Button(), moved As AxWindowsMediaPlayer, box As TextBox, still As AxWindowsMediaPlayer)
        For i = 0 To 5
            moved.Ctlcontrols.currentPosition = 10.0
            still.Ctlcontrols.currentPosition = 20.0
            buttons(i).PerformClick()
            Assert.Equal(10.0 + Steps(i), moved.Ctlcontrols.currentPosition, 6)
            Assert.Equal(20.0, still.Ctlcontrols.currentPosition, 6)
            Assert.Equal(form.FormatTime(10.0 + Steps(i)), CDbl(box.Text))
        Next
    End Sub

    <Fact>
    Public Sub TheMainButtonsStepBothPlayersAlike()
        Using form = OpenForm()
            Dim buttons = {form.Button0_m05, form.Button0_m01, form.Button0_m005, form.Button0_p005, form.Button0_p01, form.Button0_p05}
            Dim left = form.AxWindowsMediaPlayer1, right = form.AxWindowsMediaPlayer2
            For i = 0 To 5
                left.Ctlcontrols.currentPosition = 10.0
                right.Ctlcontrols.currentPosition = 12.3
                buttons(i).PerformClick()
                Assert.Equal(10.0 + Steps(i), left.Ctlcontrols.currentPosition, 6)
                Assert.Equal(12.3 + Steps(i), right.Ctlcontrols.currentPosition, 6)
                Assert.Equal(form.FormatTime(10.0 + Steps(i)), CDbl(form.TimeTextBox1.Text))
                Assert.Equal(form.FormatTime(12.3 + Steps(i)), CDbl(form.TimeTextBox2.Text))
            Next
        End Using
    End Sub

End Class
