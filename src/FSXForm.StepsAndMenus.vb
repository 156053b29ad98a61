' Drives two Windows Media Player controls side by side. It seeks both players to a preset start
' time picked in ComboBox1, nudges either or both players forward or back in fixed steps, and
' recalculates when any start-time box loses focus. It also passes menu commands on to the
' existing button handlers. Preset times come from paired text boxes: SecText1_n feeds the first
' player and SecText2_n the second, where n equals the combo index, and each time is shifted by
' gap1 or gap2 before seeking. Each step button refreshes the matching time text box right after
' moving its player, so the display shows the new position.
Partial Public Class FSXForm
    Inherits System.Windows.Forms.Form

#Region " 開始位置のプリセット "
    ''' <summary>
    ''' Resets the stopwatch and the shared time box, then seeks each player to the time stored for
    ''' the row chosen in ComboBox1, plus that player's gap. The two players are handled
    ''' independently: a blank or non-numeric box skips only its own player, which keeps its current
    ''' position. If SelectedIndex is outside 0 to 11, for example -1 when nothing is selected, no
    ''' branch matches and neither player moves.
    ''' </summary>
    Private Sub PresetStartPos()

        ' Reset stops the stopwatch and zeroes its elapsed time, so timing starts from zero at the
        ' new start point instead of carrying over the previous run.
        stopWatch.Reset()


        ' The integer 0 is converted implicitly to the text "0", which keeps this box in step with
        ' the reset stopwatch.
        TimeTextBox0.Text = 0

        ' Every branch has the same shape and only the pair of boxes read changes with the index,
        ' so index 3 reads SecText1_3 and SecText2_3.
        If ComboBox1.SelectedIndex = 0 Then
            ' IsNumeric guards the Double.Parse below, so an empty or non-numeric box does not
            ' throw and the player stays where it was.
            If IsNumeric(SecText1_0.Text) Then
                ' currentPosition is in seconds; for example, the text "12.5" with gap1 = 0.3
                ' seeks player 1 to 12.8 s.
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_0.Text) + gap1
            End If
            If IsNumeric(SecText2_0.Text) Then
                ' Player 2 adds gap2 rather than gap1, so the same typed value can land at
                ' different points in the two players; "12.5" with gap2 = -0.2 seeks to 12.3 s.
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_0.Text) + gap2
            End If
        ElseIf ComboBox1.SelectedIndex = 1 Then
            If IsNumeric(SecText1_1.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_1.Text) + gap1
            End If
            If IsNumeric(SecText2_1.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_1.Text) + gap2
            End If
        ElseIf ComboBox1.SelectedIndex = 2 Then
            If IsNumeric(SecText1_2.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_2.Text) + gap1
            End If
            If IsNumeric(SecText2_2.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_2.Text) + gap2
            End If
        ElseIf ComboBox1.SelectedIndex = 3 Then
            If IsNumeric(SecText1_3.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_3.Text) + gap1
            End If
            If IsNumeric(SecText2_3.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_3.Text) + gap2
            End If
        ElseIf ComboBox1.SelectedIndex = 4 Then
            If IsNumeric(SecText1_4.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_4.Text) + gap1
            End If
            If IsNumeric(SecText2_4.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_4.Text) + gap2
            End If
        ElseIf ComboBox1.SelectedIndex = 5 Then
            If IsNumeric(SecText1_5.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_5.Text) + gap1
            End If
            If IsNumeric(SecText2_5.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_5.Text) + gap2
            End If

        ElseIf ComboBox1.SelectedIndex = 6 Then
            If IsNumeric(SecText1_6.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_6.Text) + gap1
            End If
            If IsNumeric(SecText2_6.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_6.Text) + gap2
            End If
        ElseIf ComboBox1.SelectedIndex = 7 Then
            If IsNumeric(SecText1_7.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_7.Text) + gap1
            End If
            If IsNumeric(SecText2_7.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_7.Text) + gap2
            End If

        ElseIf ComboBox1.SelectedIndex = 8 Then
            If IsNumeric(SecText1_8.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_8.Text) + gap1
            End If
            If IsNumeric(SecText2_8.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_8.Text) + gap2
            End If


        ElseIf ComboBox1.SelectedIndex = 9 Then
            If IsNumeric(SecText1_9.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_9.Text) + gap1
            End If
            If IsNumeric(SecText2_9.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_9.Text) + gap2
            End If

        ElseIf ComboBox1.SelectedIndex = 10 Then
            If IsNumeric(SecText1_10.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_10.Text) + gap1
            End If
            If IsNumeric(SecText2_10.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_10.Text) + gap2
            End If

        ElseIf ComboBox1.SelectedIndex = 11 Then
            If IsNumeric(SecText1_11.Text) Then
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = Double.Parse(SecText1_11.Text) + gap1
            End If
            If IsNumeric(SecText2_11.Text) Then
                AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = Double.Parse(SecText2_11.Text) + gap2
            End If

        End If


    End Sub

#End Region


#Region " 1番目動画の早送り巻戻し "

    ''' <summary>
    ''' Steps player 1 back 0.1 s from its current position, so 5.00 becomes 4.90. The six player-1
    ''' buttons differ only in the sign and size of the step: 0.05, 0.1 or 0.5 s.
    ''' </summary>
    Private Sub Button1_m01_Click(sender As System.Object, e As System.EventArgs) Handles Button1_m01.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition - 0.1
        ' Called after the seek so the text box shows the position just set, not the previous one.
        DisplayTimeToText1() 'テキストボックス1へ現在の位置を表示

    End Sub

    ''' <summary>
    ''' The forward counterpart of the 0.1 s step: 4.90 becomes 5.00 again, so a back and a forward
    ''' press cancel out.
    ''' </summary>
    Private Sub Button1_p01_Click(sender As System.Object, e As System.EventArgs) Handles Button1_p01.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition + 0.1
        DisplayTimeToText1() 'テキストボックス1へ現在の位置を表示
    End Sub

    ''' <summary>
    ''' The 0.05 s step is the finest nudge here, half of the 0.1 s step.
    ''' </summary>
    Private Sub Button1_m005_Click(sender As System.Object, e As System.EventArgs) Handles Button1_m005.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition - 0.05
        DisplayTimeToText1() 'テキストボックス1へ現在の位置を表示
    End Sub

    Private Sub Button1_p005_Click(sender As System.Object, e As System.EventArgs) Handles Button1_p005.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition + 0.05
        DisplayTimeToText1() 'テキストボックス1へ現在の位置を表示
    End Sub

    Private Sub Button1_m05_Click(sender As System.Object, e As System.EventArgs) Handles Button1_m05.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition - 0.5
        DisplayTimeToText1() 'テキストボックス1へ現在の位置を表示
    End Sub

    Private Sub Button1_p05_Click(sender As System.Object, e As System.EventArgs) Handles Button1_p05.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition + 0.5
        DisplayTimeToText1() 'テキストボックス1へ現在の位置を表示
    End Sub

#End Region

#Region " 2番目動画の早送り巻戻し "

    ''' <summary>
    ''' Same stepping as the player-1 buttons but applied only to player 2, leaving player 1 and its
    ''' text box untouched. Each press therefore changes the offset between the two players by the
    ''' step size.
    ''' </summary>
    Private Sub Button2_m01_Click(sender As System.Object, e As System.EventArgs) Handles Button2_m01.Click
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition - 0.1
        ' Only the player-2 display is refreshed, because player 1 did not move.
        DisplayTimeToText2() 'テキストボックス2へ現在の位置を表示
    End Sub

    Private Sub Button2_p01_Click(sender As System.Object, e As System.EventArgs) Handles Button2_p01.Click
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition + 0.1
        DisplayTimeToText2() 'テキストボックス2へ現在の位置を表示
    End Sub

    Private Sub Button2_m005_Click(sender As System.Object, e As System.EventArgs) Handles Button2_m005.Click
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition - 0.05
        DisplayTimeToText2() 'テキストボックス2へ現在の位置を表示
    End Sub

    Private Sub Button2_p005_Click(sender As System.Object, e As System.EventArgs) Handles Button2_p005.Click
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition + 0.05
        DisplayTimeToText2() 'テキストボックス2へ現在の位置を表示
    End Sub

    Private Sub Button2_m05_Click(sender As System.Object, e As System.EventArgs) Handles Button2_m05.Click
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition - 0.5
        DisplayTimeToText2() 'テキストボックス2へ現在の位置を表示
    End Sub

    Private Sub Button2_p05_Click(sender As System.Object, e As System.EventArgs) Handles Button2_p05.Click
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition + 0.5
        DisplayTimeToText2() 'テキストボックス2へ現在の位置を表示
    End Sub

#End Region

#Region " 同時早送り巻戻し "
    ''' <summary>
    ''' Moves both players by the same amount, so the distance between them is kept. At 10.0 s and
    ''' 12.3 s, the 0.1 s step back gives 9.9 s and 12.2 s, still 2.3 s apart.
    ''' </summary>
    Private Sub Button0_m01_Click(sender As System.Object, e As System.EventArgs) Handles Button0_m01.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition - 0.1
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition - 0.1
        ' All three time displays are refreshed only after both players have moved, so none of
        ' them shows a half-updated pair of positions.
        DisplayTimeToText0()
        DisplayTimeToText1()
        DisplayTimeToText2() 'テキストボックスへ現在の位置を表示
    End Sub
    Private Sub Button0_p01_Click(sender As System.Object, e As System.EventArgs) Handles Button0_p01.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition + 0.1
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition + 0.1
        DisplayTimeToText0()
        DisplayTimeToText1()
        DisplayTimeToText2() 'テキストボックスへ現在の位置を表示
    End Sub
    Private Sub Button0_m005_Click(sender As System.Object, e As System.EventArgs) Handles Button0_m005.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition - 0.05
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition - 0.05
        DisplayTimeToText0()
        DisplayTimeToText1()
        DisplayTimeToText2() 'テキストボックスへ現在の位置を表示
    End Sub
    Private Sub Button0_p005_Click(sender As System.Object, e As System.EventArgs) Handles Button0_p005.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition + 0.05
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition + 0.05
        DisplayTimeToText0()
        DisplayTimeToText1()
        DisplayTimeToText2() 'テキストボックスへ現在の位置を表示
    End Sub
    Private Sub Button0_m05_Click(sender As System.Object, e As System.EventArgs) Handles Button0_m05.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition - 0.5
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition - 0.5
        DisplayTimeToText0()
        DisplayTimeToText1()
        DisplayTimeToText2() 'テキストボックスへ現在の位置を表示
    End Sub
    ''' <summary>
    ''' The largest joint step. Each of the six joint buttons repeats the same pattern with its own
    ''' signed step: seek both players, then refresh all three displays.
    ''' </summary>
    Private Sub Button0_p05_Click(sender As System.Object, e As System.EventArgs) Handles Button0_p05.Click
        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = AxWindowsMediaPlayer1.Ctlcontrols.currentPosition + 0.5
        AxWindowsMediaPlayer2.Ctlcontrols.currentPosition = AxWindowsMediaPlayer2.Ctlcontrols.currentPosition + 0.5
        DisplayTimeToText0()
        DisplayTimeToText1()
        DisplayTimeToText2() 'テキストボックスへ現在の位置を表示
    End Sub

#End Region

#Region " SecText離脱時のイベント "

    ''' <summary>
    ''' Each start-time box, SecText1_0 to SecText1_12 and SecText2_0 to SecText2_12, has its own
    ''' Leave handler, and all 26 call CalcSectorAndDisplay. Results are therefore recalculated
    ''' whenever focus leaves any of them. Leave fires on losing focus even without a change, so the
    ''' recalculation also runs when the user just tabs through.
    ''' </summary>
    Private Sub SecText1_0_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_0.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_1_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_1.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_2_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_2.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_3_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_3.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_4_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_4.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_5_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_5.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_6_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_6.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_7_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_7.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_8_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_8.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_9_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_9.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_10_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_10.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_11_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_11.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText1_12_Leave(sender As System.Object, e As System.EventArgs) Handles SecText1_12.Leave
        CalcSectorAndDisplay()
    End Sub
    ''' <summary>
    ''' The player-2 boxes follow the same rule. No handler passes on which box fired, so
    ''' CalcSectorAndDisplay gets no indication of which entry was edited.
    ''' </summary>
    Private Sub SecText2_0_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_0.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_1_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_1.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_2_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_2.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_3_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_3.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_4_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_4.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_5_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_5.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_6_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_6.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_7_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_7.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_8_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_8.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_9_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_9.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_10_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_10.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_11_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_11.Leave
        CalcSectorAndDisplay()
    End Sub
    Private Sub SecText2_12_Leave(sender As System.Object, e As System.EventArgs) Handles SecText2_12.Leave
        CalcSectorAndDisplay()
    End Sub
#End Region

#Region " ヘルプメニュースタート、バージョン "

    ''' <summary>
    ''' Shows a fixed message box with the program version and contact lines; the doubled vbCrLf
    ''' leaves a blank line after the version.
    ''' </summary>
    Private Sub ToolStripHelpVersion_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripHelpVersion.Click
        MsgBox("FSX Ver 2.1 " & vbCrLf & vbCrLf &
               "FSX はフリーソフトです。" & vbCrLf &
               "Copyright(C) 山田 太郎" & vbCrLf &
               "support@mail.example")
    End Sub

#End Region
    ''' <summary>
    ''' Reuses the open-file logic of ButtonOpenFile1 so the menu item and the button behave alike;
    ''' the menu item, not the button, arrives as sender.
    ''' </summary>
    Private Sub Control1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Control1ToolStripMenuItem.Click
        ButtonOpenFile1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same forwarding for the second player's open-file handler, again passing the menu item as
    ''' sender.
    ''' </summary>
    Private Sub Control2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Control2ToolStripMenuItem.Click
        ButtonOpenFile2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Close() shuts the form through the normal path, so its FormClosing and FormClosed events
    ''' still run.
    ''' </summary>
    Private Sub ToolStripFileAppClose_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripFileAppClose.Click
        Close()
    End Sub
End Class
