''' <summary>
''' Runs a bridge-timing game on one form: each stage's bridge panel slides vertically near the
''' waku1 and waku3 frames on its own timer, and the player stops it with tome. The stage number
''' lives in ban.Text, and nearly every handler switches on it, so it is the state tying the chain
''' together. A stop runs awa once, which ends the game through owari when the bridge misses the
''' frame band or the previous bridge, or else trims it to the overlap and starts the jump chain
''' jp1, jp2, jp3. jp3 starts the next bridge and advances ban, or after stage 6 runs the ending
''' through ed, edT, dai and ten2. Sound goes through winmm's mciSendString with fixed aliases that
''' are opened and closed across different handlers.
''' </summary>
Public Class suisuihashi

    ''' <summary>
    ''' Every call here passes an empty return buffer, a zero length and a zero callback, and
    ''' discards the result, so MCI errors and reply text are never seen.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.DLL" Alias _
      "mciSendStringA" (ByVal lpstrCommand As String, _
    ByVal lpstrReturnString As String, _
    ByVal uReturnLength As Integer, _
    ByVal hwndCallback As Integer) As Integer
  
    '１つめの橋のタイマー
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Moves the first bridge down 10 px per tick; once its top passes the top of waku3 it
        ' wraps to above waku1, e.g. waku1.Top 40, waku1.Height 20 and hashi1.Height 100 give a
        ' new Top of -80, so it re-enters from above.
        hashi1.Top += 10
        If hashi1.Top > waku3.Top Then
            hashi1.Top = waku1.Top - hashi1.Height - waku1.Height
        End If
    End Sub

    '２つめの橋のタイマー
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Same downward wrap as the first bridge, at 15 px per tick.
        hashi2.Top += 15
        If hashi2.Top > waku3.Top Then
            hashi2.Top = waku1.Top - hashi2.Height - waku1.Height
        End If
    End Sub

    '3つ目の橋のタイマー
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' This bridge travels upward 20 px per tick and wraps the other way: once its bottom is
        ' above the point waku1.Height above waku1, it restarts just below the bottom edge of
        ' waku3.
        hashi3.Top -= 20
        If hashi3.Top < waku1.Top - waku1.Height - hashi3.Height Then
            hashi3.Top = waku3.Top + waku3.Height
        End If
    End Sub

    '4つ目の橋のタイマー
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' At 100 px per tick this stage gives a far narrower stopping window than the others; it
        ' wraps like the first bridge.
        hashi4.Top += 100
        If hashi4.Top > waku3.Top Then
            hashi4.Top = waku1.Top - hashi4.Height - waku1.Height
        End If
    End Sub

    '5つ目の橋のタイマー
    Private Sub Timer51_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer51.Tick
        ' The fifth bridge bounces instead of wrapping: Timer51 moves it down until its top passes
        ' the bottom of waku3, then hands over to Timer52, and only one of the pair is enabled at
        ' a time. Because this limit lies below waku3.Top, the bridge can be stopped where awa's
        ' waku3.Top test fails it.
        hashi5.Top += 23
        If hashi5.Top > waku3.Top + waku3.Height Then
            Timer51.Enabled = False
            Timer52.Enabled = True
        End If
    End Sub
    Private Sub Timer52_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer52.Tick
        hashi5.Top -= 23
        ' Turns back at the same upper limit the third bridge wraps at, then hands control back to
        ' Timer51.
        If hashi5.Top < waku1.Top - waku1.Height - hashi5.Height Then
            Timer52.Enabled = False
            Timer51.Enabled = True
        End If
    End Sub

    '6つ目の橋のタイマー
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Same downward wrap, at 25 px per tick.
        hashi6.Top += 25
        If hashi6.Top > waku3.Top Then
            hashi6.Top = waku1.Top - hashi6.Height - waku1.Height
        End If
    End Sub

   
    '点滅のタイマー
    Private Sub ten_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ten.Tick
        ' Toggles only the current stage's bridge between Green and Lime; the stop handlers set it
        ' back to Green, so it ends Green whatever phase it was in. CInt throws if ban.Text is not
        ' numeric, so ban must always hold the stage number.
        Select Case CInt(ban.Text)
            Case 1
                If hashi1.BackColor = Color.Green Then
                    hashi1.BackColor = Color.Lime
                Else
                    hashi1.BackColor = Color.Green
                End If
            Case 2
                If hashi2.BackColor = Color.Green Then
                    hashi2.BackColor = Color.Lime
                Else
                    hashi2.BackColor = Color.Green
                End If

            Case 3
                If hashi3.BackColor = Color.Green Then
                    hashi3.BackColor = Color.Lime
                Else
                    hashi3.BackColor = Color.Green
                End If

            Case 4
                If hashi4.BackColor = Color.Green Then
                    hashi4.BackColor = Color.Lime
                Else
                    hashi4.BackColor = Color.Green
                End If

            Case 5
                If hashi5.BackColor = Color.Green Then
                    hashi5.BackColor = Color.Lime
                Else
                    hashi5.BackColor = Color.Green
                End If
            Case 6
                If hashi6.BackColor = Color.Green Then
                    hashi6.BackColor = Color.Lime
                Else
                    hashi6.BackColor = Color.Green
                End If
        End Select
    End Sub
    
    
    '橋の数判定 
    Private Sub awa_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles awa.Tick
        ' Stage 1 only needs the bridge's bottom to reach the bottom of waku1 and its top to be no
        ' lower than the top of waku3; later stages also need it to overlap the previous bridge
        ' vertically.
        Select Case CInt(ban.Text)
            Case 1
                If hashi1.Top + hashi1.Height < waku1.Top + waku1.Height Or hashi1.Top > waku3.Top Then
                    owari()
                Else
                    ha1.Visible = True
                    jp1.Enabled = True
                End If
            Case 2
                ' Edges that just touch count as overlap because every comparison is strict.
                If hashi2.Top + hashi2.Height < waku1.Top + waku1.Height Or hashi2.Top > waku3.Top Or hashi2.Top + hashi2.Height < hashi1.Top Or hashi2.Top > hashi1.Top + hashi1.Height Then
                    owari()
                Else

                    ' Trims the part above the previous bridge so the next stage must land on a
                    ' narrower span. Example: hashi1 spans 200–300 and hashi2 150–250; Height
                    ' drops by 50 to 50 and Top moves to 200, leaving 200–250.
                    If hashi2.Top < hashi1.Top Then
                        hashi2.Height -= (hashi1.Top - hashi2.Top)
                        hashi2.Top = hashi1.Top
                    End If
                    ' Cuts the part hanging below the previous bridge; e.g. hashi1 at 200–300 and
                    ' hashi2 at 260–360 loses 60 px, leaving 260–300.
                    If hashi2.Top + hashi2.Height > hashi1.Top + hashi1.Height Then
                        hashi2.Height -= (hashi2.Top + hashi2.Height - (hashi1.Top + hashi1.Height))
                    End If

                    ' The jump chain starts only on success; owari leaves jp1 off, so play does
                    ' not advance after a miss.
                    ha2.Visible = True
                    jp1.Enabled = True

                End If
            Case 3
                ' Stages 3 to 6 repeat the stage 2 check and trim, each against the bridge stopped
                ' one stage earlier, so the usable span can only shrink from stage to stage.
                If hashi3.Top + hashi3.Height < waku1.Top + waku1.Height Or hashi3.Top > waku3.Top Or hashi3.Top + hashi3.Height < hashi2.Top Or hashi3.Top > hashi2.Top + hashi2.Height Then
                    owari()
                Else
                    If hashi3.Top < hashi2.Top Then
                        hashi3.Height -= (hashi2.Top - hashi3.Top)
                        hashi3.Top = hashi2.Top
                    End If
                    If hashi3.Top + hashi3.Height > hashi2.Top + hashi2.Height Then
                        hashi3.Height -= (hashi3.Top + hashi3.Height - (hashi2.Top + hashi2.Height))
                    End If
                    ha3.Visible = True
                    jp1.Enabled = True

                End If
            Case 4
                If hashi4.Top + hashi4.Height < waku1.Top + waku1.Height Or hashi4.Top > waku3.Top Or hashi4.Top + hashi4.Height < hashi3.Top Or hashi4.Top > hashi3.Top + hashi3.Height Then
                    owari()
                Else
                    If hashi4.Top < hashi3.Top Then
                        hashi4.Height -= (hashi3.Top - hashi4.Top)
                        hashi4.Top = hashi3.Top
                    End If
                    If hashi4.Top + hashi4.Height > hashi3.Top + hashi3.Height Then
                        hashi4.Height -= (hashi4.Top + hashi4.Height - (hashi3.Top + hashi3.Height))
                    End If
                    ha4.Visible = True
                    jp1.Enabled = True

                End If
            Case 5
                If hashi5.Top + hashi5.Height < waku1.Top + waku1.Height Or hashi5.Top > waku3.Top Or hashi5.Top + hashi5.Height < hashi4.Top Or hashi5.Top > hashi4.Top + hashi4.Height Then
                    owari()
                Else
                    If hashi5.Top < hashi4.Top Then
                        hashi5.Height -= (hashi4.Top - hashi5.Top)
                        hashi5.Top = hashi4.Top
                    End If
                    If hashi5.Top + hashi5.Height > hashi4.Top + hashi4.Height Then
                        hashi5.Height -= (hashi5.Top + hashi5.Height - (hashi4.Top + hashi4.Height))
                    End If
                    ha5.Visible = True
                    jp1.Enabled = True

                End If
            Case 6
                If hashi6.Top + hashi6.Height < waku1.Top + waku1.Height Or hashi6.Top > waku3.Top Or hashi6.Top + hashi6.Height < hashi5.Top Or hashi6.Top > hashi5.Top + hashi5.Height Then
                    owari()
                Else
                    If hashi6.Top < hashi5.Top Then
                        hashi6.Height -= (hashi5.Top - hashi6.Top)
                        hashi6.Top = hashi5.Top
                    End If
                    If hashi6.Top + hashi6.Height > hashi5.Top + hashi5.Height Then
                        hashi6.Height -= (hashi6.Top + hashi6.Height - (hashi5.Top + hashi5.Height))
                    End If
                    ha6.Visible = True
                    jp1.Enabled = True

                End If

        End Select
        ' Disabling here makes awa a one-shot check, started again only by the stop handlers.
        awa.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens and plays the stop sound as MySound0; kieT stops and closes it on its first tick,
    ''' which frees the alias for the next stop but also cuts the sound after one kieT interval.
    ''' </summary>
    Private Sub kie()
        Call mciSendString("open """ & Application.StartupPath & "\kie.wav"" alias MySound0", "", 0, 0)
        Call mciSendString("play MySound0", "", 0, 0)
        kieT.Enabled = True
    End Sub
    Private Sub kieT_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kieT.Tick
        Call mciSendString("stop MySound0", "", 0, 0)
        Call mciSendString("close MySound0", "", 0, 0)
        kieT.Enabled = False
    End Sub

    
    '失敗した場合の処理
    Private Sub owari()
        ' Stops and closes all five background aliases, since the start button opened just one of
        ' them at random; return codes are ignored, so the four never opened do not interrupt the
        ' sequence.
        Call mciSendString("stop MySound1", "", 0, 0)
        Call mciSendString("close MySound1", "", 0, 0)
        Call mciSendString("stop MySound2", "", 0, 0)
        Call mciSendString("close MySound2", "", 0, 0)
        Call mciSendString("stop MySound3", "", 0, 0)
        Call mciSendString("close MySound3", "", 0, 0)
        Call mciSendString("stop MySound4", "", 0, 0)
        Call mciSendString("close MySound4", "", 0, 0)
        Call mciSendString("stop MySound5", "", 0, 0)
        Call mciSendString("close MySound5", "", 0, 0)
        ' The failure music uses alias MySound7, the same alias the ending music in must uses.
        Call mciSendString("open """ & Application.StartupPath & "\dbgm.mp3"" alias MySound7", "", 0, 0)
        Call mciSendString("play MySound7", "", 0, 0)
        ' Swaps tome for re and makes re the default button, so Enter now restarts the game
        ' instead of stopping a bridge.
        sc1.Visible = False
        tome.Visible = False
        re.Visible = True
        re.Focus()
        Me.AcceptButton = re

    End Sub

   'ジャンプ

    Private Sub jp1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jp1.Tick
        ' Hides the current stage's standing figure and shows its jump figure; jp1, jp2 and jp3
        ' each fire once and enable the next, so their intervals set the pace of the jump.
        Select Case CInt(ban.Text)
            Case 1
                s1.Visible = False
                j1.Visible = True

            Case 2
                s2.Visible = False
                j2.Visible = True
            Case 3
                s3.Visible = False
                j3.Visible = True
            Case 4
                s4.Visible = False
                j4.Visible = True
            Case 5
                s5.Visible = False
                j5.Visible = True
            Case 6
                s6.Visible = False
                j6.Visible = True
        End Select
        '音

        Call mciSendString("open """ & Application.StartupPath & "\jump.mp3"" alias MySound6", "", 0, 0)
        Call mciSendString("play MySound6", "", 0, 0)

        jp1.Enabled = False
        jp2.Enabled = True

    End Sub

    Private Sub jp2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jp2.Tick
        ' Ends the jump by showing the standing figure of the next position, so after stage n the
        ' figure stands at s(n+1) and stage 6 lands on s7.
        Select Case CInt(ban.Text)

            Case 1
                j1.Visible = False
                s2.Visible = True
            Case 2
                j2.Visible = False
                s3.Visible = True
            Case 3
                j3.Visible = False
                s4.Visible = True
            Case 4
                j4.Visible = False
                s5.Visible = True
            Case 5
                j5.Visible = False
                s6.Visible = True
            Case 6
                j6.Visible = False
                s7.Visible = True

        End Select
       
        jp2.Enabled = False
        jp3.Enabled = True
    End Sub

    Private Sub jp3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jp3.Tick
        ' Starts the next stage by enabling its bridge timer and showing it; stage 4 starts
        ' Timer51, the downward half of the fifth bridge's bounce pair. After stage 6 there is no
        ' next bridge, so ed and must run the ending instead.
        Select Case CInt(ban.Text)
            Case 1
                Timer2.Enabled = True
                hashi2.Visible = True
            Case 2
                Timer3.Enabled = True
                hashi3.Visible = True
            Case 3
                Timer4.Enabled = True
                hashi4.Visible = True
            Case 4
                Timer51.Enabled = True
                hashi5.Visible = True
            Case 5
                Timer6.Enabled = True
                hashi6.Visible = True
            Case 6
                ed()
                must()
        End Select

       
        Call mciSendString("stop MySound6", "", 0, 0)
        Call mciSendString("close MySound6", "", 0, 0)

        ' Re-arms the stop button and the blinking for the new bridge; both read ban on their next
        ' event, after the increment below.
        tome.Enabled = True
        ten.Enabled = True

        ' Advances the stage; every Select Case in the form reads this value, so this is where the
        ' current bridge changes.
        ban.Text += 1
        jp3.Enabled = False
    End Sub

    'エンディングのBGMを再生
    Private Sub must()
        ' Opens and plays the ending music first, then stops and closes the background aliases in
        ' the same way owari does.
        Call mciSendString("open """ & Application.StartupPath & "\ebgm.mp3"" alias MySound7", "", 0, 0)
        Call mciSendString("play MySound7", "", 0, 0)

        Call mciSendString("stop MySound1", "", 0, 0)
        Call mciSendString("close MySound1", "", 0, 0)
        Call mciSendString("stop MySound2", "", 0, 0)
        Call mciSendString("close MySound2", "", 0, 0)
        Call mciSendString("stop MySound3", "", 0, 0)
        Call mciSendString("close MySound3", "", 0, 0)
        Call mciSendString("stop MySound4", "", 0, 0)
        Call mciSendString("close MySound4", "", 0, 0)
        Call mciSendString("stop MySound5", "", 0, 0)
        Call mciSendString("close MySound5", "", 0, 0)
    End Sub


    ''' <summary>
    ''' Halts the current bridge's timer, both bounce timers at stage 5, fixes it Green, plays the
    ''' stop sound and starts awa for the landing check. tome stays disabled until jp3 re-enables
    ''' it, so only one stop per stage is handled.
    ''' </summary>
    Private Sub tome_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tome.MouseDown
        ten.Enabled = False
        Select Case CInt(ban.Text)

            Case 1
                Timer1.Enabled = False
                hashi1.BackColor = Color.Green
            Case 2
                Timer2.Enabled = False
                hashi2.BackColor = Color.Green

            Case 3
                Timer3.Enabled = False
                hashi3.BackColor = Color.Green

            Case 4
                Timer4.Enabled = False
                hashi4.BackColor = Color.Green

            Case 5
                Timer51.Enabled = False
                Timer52.Enabled = False
                hashi5.BackColor = Color.Green

            Case 6
                Timer6.Enabled = False
                hashi6.BackColor = Color.Green

        End Select
        kie()
        awa.Enabled = True
        tome.Enabled = False

    End Sub
    ''' <summary>
    ''' Same steps as the MouseDown handler; this is the path the Enter key reaches while tome is
    ''' the AcceptButton.
    ''' </summary>
    Private Sub tome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tome.Click
        ten.Enabled = False
        Select Case CInt(ban.Text)

            Case 1
                Timer1.Enabled = False
                hashi1.BackColor = Color.Green
            Case 2
                Timer2.Enabled = False
                hashi2.BackColor = Color.Green

            Case 3
                Timer3.Enabled = False
                hashi3.BackColor = Color.Green

            Case 4
                Timer4.Enabled = False
                hashi4.BackColor = Color.Green

            Case 5
                Timer51.Enabled = False
                Timer52.Enabled = False
                hashi5.BackColor = Color.Green

            Case 6
                Timer6.Enabled = False
                hashi6.BackColor = Color.Green

        End Select
        kie()
        awa.Enabled = True
        tome.Enabled = False


    End Sub

    'スタートボタン
    Private Sub st_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles st.Click


        'ＢＧｍ
        Dim num As New Random
        ' Next(0, 5) returns 0 to 4, so one of five tracks loops under its own alias, MySound1 to
        ' MySound5, which owari and must later stop.
        Select Case num.Next(0, 5)
            Case 0
                Call mciSendString("open """ & Application.StartupPath & "\bgm1.mp3"" alias MySound1", "", 0, 0)
                Call mciSendString("play MySound1 repeat", "", 0, 0)
            Case 1
                Call mciSendString("open """ & Application.StartupPath & "\bgm2.mp3"" alias MySound2", "", 0, 0)
                Call mciSendString("play MySound2 repeat", "", 0, 0)
            Case 2
                Call mciSendString("open """ & Application.StartupPath & "\bgm3.mp3"" alias MySound3", "", 0, 0)
                Call mciSendString("play MySound3 repeat", "", 0, 0)

            Case 3
                Call mciSendString("open """ & Application.StartupPath & "\bgm4.mp3"" alias MySound4", "", 0, 0)
                Call mciSendString("play MySound4 repeat", "", 0, 0)
            Case 4
                Call mciSendString("open """ & Application.StartupPath & "\bgm5.mp3"" alias MySound5", "", 0, 0)
                Call mciSendString("play MySound5 repeat", "", 0, 0)

        End Select

        ' Only hashi1 and Timer1 are started here, so ban.Text is expected to read 1 at this point
        ' for ten, tome and awa to act on the same bridge.
        se.Visible = False
        Timer1.Enabled = True
        ten.Enabled = True
        ' Making tome the AcceptButton lets the Enter key stop bridges.
        Me.AcceptButton = tome
        hashi1.Visible = True
        st.Visible = False
        tome.Visible = True
        tome.Focus()


    End Sub

    Private Sub ed()
        ' Swaps the stage 7 figure for s8, starts the scroll and the blinking of all six bridges,
        ' and brings the restart button forward.
        s7.Visible = False
        s8.Visible = True
        sc2.Visible = False
        edT.Enabled = True
        ten2.Enabled = True
        tome.Visible = False
        re.Visible = True
        re.Focus()
        Me.AcceptButton = re
    End Sub
    Private Sub edT_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edT.Tick
        ' Scrolls s8 and sc1 left 3 px per tick; once sc1 is entirely past the left edge it shows
        ' f1 and f2 and hands over to dai.
        Dim x As Integer = 3
        s8.Left -= x
        sc1.Left -= x
        If sc1.Left < -sc1.Width Then
            f1.Visible = True
            f2.Visible = True
            dai.Enabled = True
            edT.Enabled = False
        End If

    End Sub
    Private Sub dai_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dai.Tick

        ' Grows f1 and f2 by 2 px in each dimension while moving them up and left by 1, so each
        ' grows around its centre; they are found by name, so they must be direct children of the
        ' form.
        For i As Integer = 1 To 2
            Me.Controls("f" & i).Height += 2
            Me.Controls("f" & i).Top -= 1
            Me.Controls("f" & i).Width += 2
            Me.Controls("f" & i).Left -= 1
        Next i
        
        ' Stops once f1 is taller than 120 px; from a 100 px start that takes 11 ticks, ending at
        ' 122.
        If f1.Height > 120 Then
            dai.Enabled = False
            aso.Visible = True
            ari.Visible = True

        End If

    End Sub

    Private Sub ten2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ten2.Tick
        ' Looks up hashi1 to hashi6 by name in the form's own Controls, so those names and that
        ' parent must be kept for the ending blink to work.
        For i As Integer = 1 To 6
            If Me.Controls("hashi" & i).BackColor = Color.Green Then
                Me.Controls("hashi" & i).BackColor = Color.Lime
            Else
                Me.Controls("hashi" & i).BackColor = Color.Green
            End If
        Next
     
    End Sub

    ''' <summary>
    ''' Restarts by closing this form and launching the program's executable again from its startup
    ''' folder; the new process starts with fresh state, including ban.
    ''' </summary>
    Private Sub re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles re.Click
        Me.Close()
        Process.Start(Application.StartupPath & "\suisuihashi.exe")

    End Sub
End Class
