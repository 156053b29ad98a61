' Plays two videos side by side in two Windows Media Player controls and records up to twelve
' split times for each video. Play toggles both players together between playing and paused,
' optionally at half rate. While playing, Timer1 and a stopwatch refresh three time boxes: one
' from the stopwatch scaled by stopWatchKeisu, and one per player showing its position minus the
' offset captured by Set Start. Each sector button copies its player's shown time into the next
' empty slot of its row, then CalcSectorAndDisplay recomputes the differences between neighbouring
' slots in both rows. Player 2 can only be given a file after player 1 has one.
Partial Public Class FSXForm
    Inherits System.Windows.Forms.Form

    '０：１フレーム前の表示位置
    '１：現在の表示位置
    '部分ストップウオッチ

    Private Sub ButtonPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay.Click

        ' Reset on every click so that only the half-rate choice below leaves 0.5 here;
        ' Timer1_Tick multiplies the stopwatch's elapsed time by this factor.
        stopWatchKeisu = 1.0

        ' And does not short-circuit, so both players are queried, and the rate changes only if
        ' both support it, which keeps the two videos at the same speed. With neither radio button
        ' checked, the players keep their current rate while the factor stays 1.0.
        If AxWindowsMediaPlayer1.settings.isAvailable("Rate") And AxWindowsMediaPlayer2.settings.isAvailable("Rate") Then
            If RadioButton1.Checked Then
                AxWindowsMediaPlayer1.settings.rate = 1.0
                AxWindowsMediaPlayer2.settings.rate = 1.0
            ElseIf RadioButton2.Checked Then
                AxWindowsMediaPlayer1.settings.rate = 0.5
                AxWindowsMediaPlayer2.settings.rate = 0.5
                stopWatchKeisu = 0.5
            End If
            RateEnabled.Text = ""
        Else
            ' When either player cannot change rate, both are forced back to normal speed and a
            ' warning is shown.
            AxWindowsMediaPlayer1.settings.rate = 1.0
            AxWindowsMediaPlayer2.settings.rate = 1.0
            RateEnabled.Text = "スロー再生不能File"
        End If

        ' The button caption doubles as the play state: "PLAY" means currently paused, so changing
        ' that caption text would break the toggle.
        If ButtonPlay.Text = "PLAY" Then
            ButtonPlay.Text = "PAUSE"
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            AxWindowsMediaPlayer2.Ctlcontrols.play()
            Timer1.Start()
            ' Start resumes rather than restarts the stopwatch, so elapsed time accumulates across
            ' pauses.
            stopWatch.Start()
        Else
            ButtonPlay.Text = "PLAY"
            AxWindowsMediaPlayer1.Ctlcontrols.pause()
            AxWindowsMediaPlayer2.Ctlcontrols.pause()
            Timer1.Stop()
            stopWatch.Stop()
            ' Timer1 has stopped, so the boxes are refreshed once here to show the exact paused
            ' positions.
            DisplayTimeToText0()
            DisplayTimeToText1()
            DisplayTimeToText2()
        End If

    End Sub

    Private Sub ButtonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop.Click

        ' Both players are stopped together before PresetStartPos runs.
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        AxWindowsMediaPlayer2.Ctlcontrols.stop()
        PresetStartPos()

    End Sub

    ''' <summary>
    ''' Runs while playing: the main box shows the stopwatch time scaled to the play rate, and the
    ''' two player boxes their positions.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Example: 4000 ms elapsed at half rate gives 4000 / 1000 × 0.5 = 2.0 seconds in the main
        ' box.
        millisec = stopWatch.ElapsedMilliseconds
        displayPos0 = millisec / 1000.0 * stopWatchKeisu
        DisplayTimeToText0()
        DisplayTimeToText1()
        DisplayTimeToText2()

    End Sub

    ''' <summary>
    ''' Position changes such as seeks also arrive while paused, when Timer1 is stopped, so this
    ''' keeps box 1 current.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_PositionChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PositionChangeEvent) Handles AxWindowsMediaPlayer1.PositionChange

        'Control1.currentPositionを表示する。
        DisplayTimeToText1()

    End Sub

    ''' <summary>
    ''' Keeps box 2 current in the same way for player 2.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer2_PositionChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PositionChangeEvent) Handles AxWindowsMediaPlayer2.PositionChange

        'Control2.currentPositionを表示する。
        DisplayTimeToText2()

    End Sub

    Private Sub ButtonSetStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetStart.Click

        ' The zero in slot 0 is the base that Label1_1 is measured from; assigning the number 0 to
        ' Text stores "0".
        SecText1_0.Text = 0
        SecText1_1.Text = ""
        SecText1_2.Text = ""
        SecText1_3.Text = ""
        SecText1_4.Text = ""
        SecText1_5.Text = ""
        SecText1_6.Text = ""
        SecText1_7.Text = ""
        SecText1_8.Text = ""
        SecText1_9.Text = ""
        SecText1_10.Text = ""
        SecText1_11.Text = ""
        SecText1_12.Text = ""
        ' Labels are cleared here because CalcSectorAndDisplay only overwrites a label when both
        ' of its slots are numeric, so old splits would otherwise remain.
        Label1_1.Text = ""
        Label1_2.Text = ""
        Label1_3.Text = ""
        Label1_4.Text = ""
        Label1_5.Text = ""
        Label1_6.Text = ""
        Label1_7.Text = ""
        Label1_8.Text = ""
        Label1_9.Text = ""
        Label1_10.Text = ""
        Label1_11.Text = ""
        Label1_12.Text = ""
        TimeTextBox1.Text = 0

        SecText2_0.Text = 0
        SecText2_1.Text = ""
        SecText2_2.Text = ""
        SecText2_3.Text = ""
        SecText2_4.Text = ""
        SecText2_5.Text = ""
        SecText2_6.Text = ""
        SecText2_7.Text = ""
        SecText2_8.Text = ""
        SecText2_9.Text = ""
        SecText2_10.Text = ""
        SecText2_11.Text = ""
        SecText2_12.Text = ""
        Label2_1.Text = ""
        Label2_2.Text = ""
        Label2_3.Text = ""
        Label2_4.Text = ""
        Label2_5.Text = ""
        Label2_6.Text = ""
        Label2_7.Text = ""
        Label2_8.Text = ""
        Label2_9.Text = ""
        Label2_10.Text = ""
        Label2_11.Text = ""
        Label2_12.Text = ""
        TimeTextBox2.Text = 0

        ' The current positions become the zero points subtracted in DisplayTimeToText1 and
        ' DisplayTimeToText2. Example: if player 1 is at 5.25 s now and later at 8.75 s, box 1
        ' shows 3.5.
        gap1 = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        gap2 = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition

        ' displayPos0 is zeroed here, but Timer1_Tick rebuilds it from the stopwatch's elapsed
        ' time on its next tick.
        displayPos0 = 0.0
        TimeTextBox0.Text = 0

    End Sub

    Private Sub ButtonOpenFile1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpenFile1.Click

        Dim ofd As New OpenFileDialog()
        If ofd.ShowDialog() = DialogResult.OK Then
            '選択されたファイル名を表示
            filename1 = ofd.FileName

            ' Assigning URL loads the chosen file into player 1.
            AxWindowsMediaPlayer1.URL = filename1
            '最後の\以降がマッチしてしまう場合の対処
            GroupBox1.Text = filename1.Substring(filename1.LastIndexOf("\") + 1)
        End If
        ofd.Dispose()

        ' Applied even when the dialog was cancelled.
        AxWindowsMediaPlayer1.stretchToFit = True

    End Sub

    Private Sub ButtonOpenFile2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpenFile2.Click

        Dim ofd As New OpenFileDialog()

        ' An empty URL on player 1 means no first video has been chosen yet, so the dialog is not
        ' shown at all.
        If AxWindowsMediaPlayer1.URL = "" Then
            MsgBox("左側のControl1への動画指定を優先してください。")
        Else
            If ofd.ShowDialog() = DialogResult.OK Then
                '選択されたファイル名を表示
                filename2 = ofd.FileName

                AxWindowsMediaPlayer2.URL = filename2
                GroupBox2.Text = filename2.Substring(filename2.LastIndexOf("\") + 1)
            End If
        End If
        ' Disposed whether the dialog was shown or not.
        ofd.Dispose()

        AxWindowsMediaPlayer2.stretchToFit = True

    End Sub

    ''' <summary>
    ''' Shows displayPos0 without truncating, unlike the two player boxes.
    ''' </summary>
    Private Sub DisplayTimeToText0()

        TimeTextBox0.Text = displayPos0

    End Sub

    Private Sub DisplayTimeToText1()

        ' displayPos1 keeps the raw position; only the shown value is offset by gap1 and
        ' truncated.
        displayPos1 = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        TimeTextBox1.Text = FormatTime(displayPos1 - gap1)

    End Sub

    Private Sub DisplayTimeToText2()

        displayPos2 = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition
        TimeTextBox2.Text = FormatTime(displayPos2 - gap2)

    End Sub

    ''' <summary>
    ''' Truncates toward negative infinity to three decimals and returns a Double, not text.
    ''' Example: 12.3456 gives Floor(12345.6) = 12345, so 12.345; -0.0004 gives Floor(-0.4) = -1, so
    ''' -0.001.
    ''' </summary>
    Public Function FormatTime(ByVal arg As Double) As Double
        Return (Math.Floor(arg * 1000.0) / 1000.0)
    End Function

    ''' <summary>
    ''' Slots are tested in order from 1 to 12, and the first empty one receives the text of
    ''' TimeTextBox1, so a slot the user typed into counts as filled. Once all twelve hold text, a
    ''' click stores nothing but still recalculates. Slot 0 is never filled here.
    ''' </summary>
    Private Sub SetSector1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetSector1.Click

        '１行目
        If SecText1_1.Text = "" Then
            SecText1_1.Text = TimeTextBox1.Text
        ElseIf SecText1_2.Text = "" Then
            SecText1_2.Text = TimeTextBox1.Text
        ElseIf SecText1_3.Text = "" Then
            SecText1_3.Text = TimeTextBox1.Text
        ElseIf SecText1_4.Text = "" Then
            SecText1_4.Text = TimeTextBox1.Text
        ElseIf SecText1_5.Text = "" Then
            SecText1_5.Text = TimeTextBox1.Text
        ElseIf SecText1_6.Text = "" Then
            SecText1_6.Text = TimeTextBox1.Text
            '１行目はここまで
        ElseIf SecText1_7.Text = "" Then
            SecText1_7.Text = TimeTextBox1.Text
        ElseIf SecText1_8.Text = "" Then
            SecText1_8.Text = TimeTextBox1.Text
        ElseIf SecText1_9.Text = "" Then
            SecText1_9.Text = TimeTextBox1.Text
        ElseIf SecText1_10.Text = "" Then
            SecText1_10.Text = TimeTextBox1.Text
        ElseIf SecText1_11.Text = "" Then
            SecText1_11.Text = TimeTextBox1.Text
        ElseIf SecText1_12.Text = "" Then
            SecText1_12.Text = TimeTextBox1.Text
        End If

        ' Recalculates both rows, not only row 1.
        CalcSectorAndDisplay()

    End Sub

    ''' <summary>
    ''' Works like SetSector1_Click, but fills player 2's row from TimeTextBox2.
    ''' </summary>
    Private Sub SetSector2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetSector2.Click

        '１行目
        If SecText2_1.Text = "" Then
            SecText2_1.Text = TimeTextBox2.Text
        ElseIf SecText2_2.Text = "" Then
            SecText2_2.Text = TimeTextBox2.Text
        ElseIf SecText2_3.Text = "" Then
            SecText2_3.Text = TimeTextBox2.Text
        ElseIf SecText2_4.Text = "" Then
            SecText2_4.Text = TimeTextBox2.Text
        ElseIf SecText2_5.Text = "" Then
            SecText2_5.Text = TimeTextBox2.Text
        ElseIf SecText2_6.Text = "" Then
            SecText2_6.Text = TimeTextBox2.Text
            '１行目はここまで
        ElseIf SecText2_7.Text = "" Then
            SecText2_7.Text = TimeTextBox2.Text
        ElseIf SecText2_8.Text = "" Then
            SecText2_8.Text = TimeTextBox2.Text
        ElseIf SecText2_9.Text = "" Then
            SecText2_9.Text = TimeTextBox2.Text
        ElseIf SecText2_10.Text = "" Then
            SecText2_10.Text = TimeTextBox2.Text
        ElseIf SecText2_11.Text = "" Then
            SecText2_11.Text = TimeTextBox2.Text
        ElseIf SecText2_12.Text = "" Then
            SecText2_12.Text = TimeTextBox2.Text
        End If

        CalcSectorAndDisplay()

    End Sub

    ''' <summary>
    ''' Each label k shows slot k minus slot k−1 for k from 1 to 12, computed only when both slots
    ''' are numeric. The text is converted to numbers implicitly for the subtraction, and the result
    ''' is truncated by FormatTime. Example: slot 0 "0", slot 1 "12.5" and slot 2 "25.25" give
    ''' Label1_1 = 12.5 and Label1_2 = 12.75. A slot with non-numeric text leaves both neighbouring
    ''' labels unchanged.
    ''' </summary>
    Private Sub CalcSectorAndDisplay()

        If IsNumeric(SecText1_1.Text) And IsNumeric(SecText1_0.Text) Then
            Label1_1.Text = FormatTime(SecText1_1.Text - SecText1_0.Text)
        End If
        If IsNumeric(SecText1_2.Text) And IsNumeric(SecText1_1.Text) Then
            Label1_2.Text = FormatTime(SecText1_2.Text - SecText1_1.Text)
        End If
        If IsNumeric(SecText1_3.Text) And IsNumeric(SecText1_2.Text) Then
            Label1_3.Text = FormatTime(SecText1_3.Text - SecText1_2.Text)
        End If
        If IsNumeric(SecText1_4.Text) And IsNumeric(SecText1_3.Text) Then
            Label1_4.Text = FormatTime(SecText1_4.Text - SecText1_3.Text)
        End If
        If IsNumeric(SecText1_5.Text) And IsNumeric(SecText1_4.Text) Then
            Label1_5.Text = FormatTime(SecText1_5.Text - SecText1_4.Text)
        End If
        If IsNumeric(SecText1_6.Text) And IsNumeric(SecText1_5.Text) Then
            Label1_6.Text = FormatTime(SecText1_6.Text - SecText1_5.Text)
        End If
        If IsNumeric(SecText1_7.Text) And IsNumeric(SecText1_6.Text) Then
            Label1_7.Text = FormatTime(SecText1_7.Text - SecText1_6.Text)
        End If
        If IsNumeric(SecText1_8.Text) And IsNumeric(SecText1_7.Text) Then
            Label1_8.Text = FormatTime(SecText1_8.Text - SecText1_7.Text)
        End If
        If IsNumeric(SecText1_9.Text) And IsNumeric(SecText1_8.Text) Then
            Label1_9.Text = FormatTime(SecText1_9.Text - SecText1_8.Text)
        End If
        If IsNumeric(SecText1_10.Text) And IsNumeric(SecText1_9.Text) Then
            Label1_10.Text = FormatTime(SecText1_10.Text - SecText1_9.Text)
        End If
        If IsNumeric(SecText1_11.Text) And IsNumeric(SecText1_10.Text) Then
            Label1_11.Text = FormatTime(SecText1_11.Text - SecText1_10.Text)
        End If
        If IsNumeric(SecText1_12.Text) And IsNumeric(SecText1_11.Text) Then
            Label1_12.Text = FormatTime(SecText1_12.Text - SecText1_11.Text)
        End If

        ' Row 2 repeats the same pairs, based on SecText2_0.
        If IsNumeric(SecText2_1.Text) And IsNumeric(SecText2_0.Text) Then
            Label2_1.Text = FormatTime(SecText2_1.Text - SecText2_0.Text)
        End If
        If IsNumeric(SecText2_2.Text) And IsNumeric(SecText2_1.Text) Then
            Label2_2.Text = FormatTime(SecText2_2.Text - SecText2_1.Text)
        End If
        If IsNumeric(SecText2_3.Text) And IsNumeric(SecText2_2.Text) Then
            Label2_3.Text = FormatTime(SecText2_3.Text - SecText2_2.Text)
        End If
        If IsNumeric(SecText2_4.Text) And IsNumeric(SecText2_3.Text) Then
            Label2_4.Text = FormatTime(SecText2_4.Text - SecText2_3.Text)
        End If
        If IsNumeric(SecText2_5.Text) And IsNumeric(SecText2_4.Text) Then
            Label2_5.Text = FormatTime(SecText2_5.Text - SecText2_4.Text)
        End If
        If IsNumeric(SecText2_6.Text) And IsNumeric(SecText2_5.Text) Then
            Label2_6.Text = FormatTime(SecText2_6.Text - SecText2_5.Text)
        End If
        If IsNumeric(SecText2_7.Text) And IsNumeric(SecText2_6.Text) Then
            Label2_7.Text = FormatTime(SecText2_7.Text - SecText2_6.Text)
        End If
        If IsNumeric(SecText2_8.Text) And IsNumeric(SecText2_7.Text) Then
            Label2_8.Text = FormatTime(SecText2_8.Text - SecText2_7.Text)
        End If
        If IsNumeric(SecText2_9.Text) And IsNumeric(SecText2_8.Text) Then
            Label2_9.Text = FormatTime(SecText2_9.Text - SecText2_8.Text)
        End If
        If IsNumeric(SecText2_10.Text) And IsNumeric(SecText2_9.Text) Then
            Label2_10.Text = FormatTime(SecText2_10.Text - SecText2_9.Text)
        End If
        If IsNumeric(SecText2_11.Text) And IsNumeric(SecText2_10.Text) Then
            Label2_11.Text = FormatTime(SecText2_11.Text - SecText2_10.Text)
        End If
        If IsNumeric(SecText2_12.Text) And IsNumeric(SecText2_11.Text) Then
            Label2_12.Text = FormatTime(SecText2_12.Text - SecText2_11.Text)
        End If

    End Sub

    ''' <summary>
    ''' Any change of selection stops both players and calls PresetStartPos, as the Stop button
    ''' does.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        AxWindowsMediaPlayer2.Ctlcontrols.stop()
        PresetStartPos()

    End Sub

End Class
