' Keeps score for a two-player darts match in which each turn's three-dart total is entered in
' txtCurScore and checked by sbAddScore against the current player's remaining score. A checked
' total is either recorded in that player's list, thrown away as a bust, or counted as a checkout;
' a checkout only wins when sDLastDart holds "D". sbGetWhatsLeft rebuilds the remaining score and
' average from the whole list, so the list boxes are the source of truth for those boxes. Wins
' cascade through sbResetLeg, sbResetSet and sbResetGame, which share the leg and set counters,
' iCurPlayer and iScoreToThrow, and each of them finishes by calling sbResetLBLDartScores.
Option Strict On
Option Explicit On 

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the per-dart display back to its start state: the dart counter goes to 1, all three
    ''' score labels to "0", and each dart's score label, undo label and picture are hidden. It is
    ''' called on every turn change and every reset, so nothing from the previous turn stays on
    ''' screen.
    ''' </summary>
    Private Sub sbResetLBLDartScores()
        'hide the DART-LBLs
        iCurDart = 1
        Me.lblDart1Score.Text = "0"
        Me.lblDart2Score.Text = "0"
        Me.lblDart3Score.Text = "0"

        Me.lblDart1Score.Visible = False
        Me.lblUndoDart1.Visible = False
        Me.picDart1.Visible = False

        Me.lblDart2Score.Visible = False
        Me.lblUndoDart2.Visible = False
        Me.picDart2.Visible = False

        Me.lblDart3Score.Visible = False
        Me.lblUndoDart3.Visible = False
        Me.picDart3.Visible = False
    End Sub
    Private Sub frmGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtCurScore.ReadOnly = True
        Me.Text = strAppTitle

        ' Starts with no double recorded, so a total equal to the remaining score does not win
        ' until sDLastDart is set to "D".
        sDLastDart = ""
        ' The five polygon routines run once here, before any score can be entered.
        Call sbMakeThePolygons1()
        Call sbMakeThePolygons2()
        Call sbMakeThePolygons3()
        Call sbMakeThePolygons4()
        Call sbMakeThePolygons5()

        iCurDart = 1 'first dart
        Call sbResetLBLDartScores()
        Me.lblHelp.Text = "1) Enter the names for both players (not required)" _
        & vbCrLf _
        & vbCrLf _
        & "2) Enter the score to throw (e.g. 301, 501 or 701 or ...)" _
        & vbCrLf _
        & vbCrLf _
        & "3) Enter the amount of legs to win" _
        & vbCrLf _
        & vbCrLf _
        & "4) EITHER ..." _
        & vbCrLf _
        & "   A) Click on the dartboard for scores" _
        & vbCrLf _
        & "   B) Enter the 3dart score" _
        & vbCrLf _
        & vbCrLf _
        & "5) Click the OK-button"

        ' The remaining scores are taken straight from the text box here, while the later resets
        ' use iScoreToThrow, which only txtScoreToThrow_LostFocus updates.
        Me.txtRemainPlayer1.Text = Me.txtScoreToThrow.Text
        Me.txtRemainPlayer2.Text = Me.txtScoreToThrow.Text

        ' Leg and set counters start at zero for a fresh match; sbAddScore compares them with the
        ' targets it derives from the best-of boxes.
        iLegsPlayer1 = 0
        iLegsPlayer2 = 0

        iSetsPlayer1 = 0
        iSetsPlayer2 = 0

        Me.txtPlayer1.Focus()
        Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
    End Sub
    ''' <summary>
    ''' Called after a leg win that did not also win the set. sbAddScore has already added the leg,
    ''' so this only shows the counts, clears the throw lists, restores both remaining scores to
    ''' iScoreToThrow, zeroes the averages and the entry, and then picks who throws first in the
    ''' next leg. The set counters are left untouched.
    ''' </summary>
    Private Sub sbResetLeg()
        '--------------------------------------------------------------------------------
        'User press OK after win 
        'A LEG HAS TO BE RESET!
        '--------------------------------------------------------------------------------
        'label with legs won
        'textboxes with name player 1 en 2
        'remain player 1 en 2
        'legs won  player 1 en 2
        'average player 1 en 2
        'list player 1 en 2
        '--------------------------------------------------------------------------------
        Me.txtLegsWonPlayer1.Text = iLegsPlayer1.ToString
        Me.txtLegsWonPlayer2.Text = iLegsPlayer2.ToString

        ' The lists must be cleared because sbGetWhatsLeft sums the whole list; if last leg's
        ' throws stayed, they would be subtracted from the new starting score again.
        Me.lstPlayer1.Items.Clear()
        Me.lstPlayer2.Items.Clear()

        Me.txtRemainPlayer1.Text = CStr(Me.iScoreToThrow)
        Me.txtRemainPlayer2.Text = CStr(Me.iScoreToThrow)

        Me.txtAveragePlayer1.Text = "0"
        Me.txtAveragePlayer2.Text = "0"

        Me.txtCurScore.Text = "0"

        ' The starter alternates by legs played in the set: an odd total gives player 2 and an
        ' even total gives player 1. After 3 legs, for example, player 2 starts. The first branch
        ' resets the dart labels itself before it returns.
        If iLegsPlayer1 + iLegsPlayer2 = 1 Then
            'first leg ended, so start second
            Me.iCurPlayer = 2
            Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
            Call sbResetLBLDartScores()
            Exit Sub
        ElseIf (iLegsPlayer1 + iLegsPlayer2) Mod 2 = 0 Then
            iCurPlayer = 1
            Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
        Else
            iCurPlayer = 2
            Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
        End If
        Call sbResetLBLDartScores()
    End Sub
    ''' <summary>
    ''' Called after a set win, once sbAddScore has already added the set. It shows the sets, zeroes
    ''' the leg counters and their boxes, and clears the lists, remaining scores and averages.
    ''' Unlike sbResetLeg, it always lets player 1 start.
    ''' </summary>
    Private Sub sbResetSet()
        Me.txtSetsWonPlayer1.Text = Me.iSetsPlayer1.ToString
        Me.txtSetsWonPlayer2.Text = Me.iSetsPlayer2.ToString

        Me.txtLegsWonPlayer1.Text = "0"
        Me.txtLegsWonPlayer2.Text = "0"

        ' Zeroing the legs here means sbResetLeg's starter rule counts from zero again in the next
        ' set.
        iLegsPlayer1 = 0
        iLegsPlayer2 = 0

        Me.lstPlayer1.Items.Clear()
        Me.lstPlayer2.Items.Clear()

        Me.txtRemainPlayer1.Text = CStr(Me.iScoreToThrow)
        Me.txtRemainPlayer2.Text = CStr(Me.iScoreToThrow)

        Me.txtAveragePlayer1.Text = "0"
        Me.txtAveragePlayer2.Text = "0"

        Me.txtCurScore.Text = "0"

        iCurPlayer = 1
        Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
        Call sbResetLBLDartScores()
    End Sub
    ''' <summary>
    ''' Full match reset, used by the reset button and after a game win. It clears the leg and set
    ''' counters and their boxes, the highest outshot, the lists, the remaining scores and the
    ''' averages, and gives the throw to player 1. The player names and txtScoreToThrow are kept.
    ''' </summary>
    Private Sub sbResetGame()
        '--------------------------------------------------------------------------------
        'User reset game
        'a complete game has no be reset
        '--------------------------------------------------------------------------------
        'label with legs won
        'label with sets won  player 1 en 2
        'textboxes with name player 1 en 2
        'remain player 1 en 2
        'legs won  player 1 en 2
        'sets won  player 1 en 2
        'average player 1 en 2
        'list player 1 en 2
        '--------------------------------------------------------------------------------
        Me.txtLegsWonPlayer1.Text = "0"
        Me.txtLegsWonPlayer2.Text = "0"
        Me.txtSetsWonPlayer1.Text = "0"
        Me.txtSetsWonPlayer2.Text = "0"

        iLegsPlayer1 = 0
        iLegsPlayer2 = 0
        iSetsPlayer1 = 0
        iSetsPlayer2 = 0
        ' The next game's highest outshot starts again from its first checkout.
        iHighestOutshot = 0

        Me.lstPlayer1.Items.Clear()
        Me.lstPlayer2.Items.Clear()

        Me.txtRemainPlayer1.Text = CStr(Me.iScoreToThrow)
        Me.txtRemainPlayer2.Text = CStr(Me.iScoreToThrow)

        Me.txtAveragePlayer1.Text = "0"
        Me.txtAveragePlayer2.Text = "0"
        Me.txtCurScore.Text = "0"

        Me.iCurPlayer = 1
        Me.lblPlayerThrown.Text = Me.txtPlayer1.Text

        Call sbResetLBLDartScores()
    End Sub
    ''' <summary>
    ''' Runs the full reset at once, with no confirmation step.
    ''' </summary>
    Private Sub cmdResetGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetGame.Click
        Call Me.sbResetGame()
    End Sub
    ''' <summary>
    ''' Handles one turn's total for the player in iCurPlayer. It derives the legs and sets needed,
    ''' checks that the entry is 0 to 180, then compares it with the remaining score. Leaving
    ''' exactly 1 or going over is a bust: nothing is recorded and the turn passes. Equal is a
    ''' checkout attempt. Anything less is recorded and the turn passes through the shared code at
    ''' the end.
    ''' </summary>
    Private Sub sbAddScore()
        '---------------------------------------------------------
        'check 0 <x <180
        '---------------------------------------------------------
        'sDLastDart is used to check if the player won the game with a double
        '              which is in fact double out
        'sDLastDart = "D" = during the called function, we encounterd a D
        '                   for last dart
        'get the best of legs
        iBestOfLegs = CInt(Me.txtBestOfLegs.Text) : iBestOfSets = CInt(Me.txtBestOfSets.Text)

        If iBestOfLegs > 1 Then
            ' The division gives a Double and CInt rounds half to even. Best of 5 gives 2 + 1 = 3
            ' legs. Best of 4 gives 1.5 + 1 = 2.5, which rounds to 2. Best of 6 gives 3.5, which
            ' rounds to 4. Any value of 1 or less needs a single leg.
            iRealLegsToWin = CInt(((iBestOfLegs - 1) / 2) + 1)
        Else
            iRealLegsToWin = 1
        End If

        If iBestOfSets > 1 Then
            iRealSetsToWin = CInt(((iBestOfSets - 1) / 2) + 1)
        Else
            iRealSetsToWin = 1
        End If

        iCurDart = 1

        ' IsNumeric also accepts text such as "60.5"; CInt then rounds it before the range test.
        If IsNumeric(Me.txtCurScore.Text) = False Then
            MsgBox("The score can only be a numeric value between 0 and 180!")
            Exit Sub
        Else
            ' Both bounds are inclusive, so 0 (a missed turn) and 180 are accepted.
            If CInt(Me.txtCurScore.Text) > 180 Or CInt(Me.txtCurScore.Text) < 0 Then
                MsgBox("The score can only be a numeric value between 0 and 180!")
                Exit Sub
            End If
        End If

        If iCurPlayer = 1 Then
            ' The bust tests come before the checkout test. In either bust case the entry is
            ' zeroed and never added to the list, so the remaining score stays as it was before
            ' the turn.
            If CInt(Me.txtRemainPlayer1.Text) - CInt(Me.txtCurScore.Text) = 1 Then
                'case score = 60, remain = 61: one point left cannot be finished
                'ups..we bust!
                Me.txtCurScore.Text = "0"
                Me.txtCurScore.Focus()
                Me.txtCurScore.Select(0, Len(Me.txtCurScore.Text))
                If iCurPlayer = 1 Then
                    iCurPlayer = 2
                    Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
                Else
                    iCurPlayer = 1
                    Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
                End If
                iCurDart = 1
                Call sbResetLBLDartScores()
                Exit Sub

            ElseIf CInt(Me.txtCurScore.Text) > CInt(Me.txtRemainPlayer1.Text) Then
                'case score = 71, remain = 60, 3d20 last dart = d20
                'ups..we bust!
                MsgBox("Too much!" & vbCrLf & _
                       "If " & Me.txtPlayer1.Text & " has thrown more than he has left, enter 0 and press the OK-button.")
                ' After the message the entry is discarded and the turn passes, exactly as in the
                ' leaves-one case.
                Me.txtCurScore.Text = "0"
                Me.txtCurScore.Focus()
                Me.txtCurScore.Select(0, Len(Me.txtCurScore.Text))
                If iCurPlayer = 1 Then
                    iCurPlayer = 2
                    Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
                Else
                    iCurPlayer = 1
                    Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
                End If
                iCurDart = 1
                Call sbResetLBLDartScores()
                Exit Sub

            ElseIf CInt(Me.txtCurScore.Text) = CInt(Me.txtRemainPlayer1.Text) Then
                'If this is the case, we pressed the last dart.
                'Only when the last dart was a double the player wins:
                'then sDLastDart is equals to 'D'= Double. So its a double out.
                'Otherwise we go to the next player.

                If sDLastDart <> "D" Then
                    'RESET THE TAB AND GO TO PLAYER2
                    Call sbResetLBLDartScores()
                    ' Reaching zero without a double is handled like a bust: the list and
                    ' remaining score are unchanged, and player 2 throws next.
                    iCurPlayer = 2
                    Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
                    Me.txtCurScore.Text = "0"
                    Me.txtCurScore.Focus()
                    Me.txtCurScore.Select(0, Len(Me.txtCurScore.Text))
                    iCurDart = 1
                    Exit Sub
                Else
                    ' Only a strictly higher checkout replaces the record, so on a tie the earlier
                    ' player keeps the name.
                    If CInt(Me.txtCurScore.Text) > iHighestOutshot Then
                        iHighestOutshot = CInt(Me.txtCurScore.Text)
                        sPlayerHighestOutshot = Me.txtPlayer1.Text
                    End If

                    ' The leg count is compared for equality with iRealLegsToWin; with best of 5,
                    ' the third leg won ends the set.
                    iLegsPlayer1 = iLegsPlayer1 + 1
                    If iLegsPlayer1 = iRealLegsToWin Then
                        MsgBox(Me.txtPlayer1.Text & " won the SET.")
                        iSetsPlayer1 = iSetsPlayer1 + 1
                        ' sbResetSet runs before the game test. It zeroes the legs but not the
                        ' sets, so iSetsPlayer1 still holds the new total for the comparison.
                        Call sbResetSet()
                        If iSetsPlayer1 = iRealSetsToWin Then
                            MsgBox(Me.txtPlayer1.Text & " won the GAME" & vbCrLf & _
                                   "Highest outshot in game by " & sPlayerHighestOutshot & _
                                   " with " & iHighestOutshot)
                            ' The game message has already shown the highest outshot before
                            ' sbResetGame zeroes it for the next match.
                            Call sbResetGame()
                        End If
                    Else
                        MsgBox("Leg won by " & Me.txtPlayer1.Text)
                        ' sbResetLeg chooses the next starter from the updated leg total.
                        Call sbResetLeg()
                    End If
                End If
                Exit Sub

            Else
                ' An ordinary score is stored as text in the list, and sbGetWhatsLeft rebuilds the
                ' remaining score and average from it. iSpeler1Score is a separate running sum
                ' that nothing in this code resets.
                Me.lstPlayer1.Items.Add(Me.txtCurScore.Text)
                iSpeler1Score = iSpeler1Score + CInt(Me.txtCurScore.Text)
                ' Execution then falls through to the shared turn change after the If block.
                Call Me.sbGetWhatsLeft()
            End If

        Else
            '--------------------------------------------------------------------------------
            'calculations for curplayer = 2
            If CInt(Me.txtRemainPlayer2.Text) - CInt(Me.txtCurScore.Text) = 1 Then
                ' The player 2 branch repeats player 1's rules against txtRemainPlayer2,
                ' txtPlayer2 and lstPlayer2, so a rule change in one branch needs the same change
                ' in the other.
                Me.txtCurScore.Text = "0"
                Me.txtCurScore.Focus()
                Me.txtCurScore.Select(0, Len(Me.txtCurScore.Text))

                If Me.iCurPlayer = 1 Then
                    iCurPlayer = 2
                    Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
                Else
                    iCurPlayer = 1
                    Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
                End If
                iCurDart = 1
                Call sbResetLBLDartScores()
                Exit Sub

            ElseIf CInt(Me.txtCurScore.Text) > CInt(Me.txtRemainPlayer2.Text) Then
                'case score = 71, remain = 60, 3d20 last dart = d20
                'ups..we bust!
                MsgBox("Too much!" & vbCrLf & _
                       "If " & Me.txtPlayer2.Text & " has thrown more than he has left, enter 0 and press the OK-button.")
                Me.txtCurScore.Text = "0"
                Me.txtCurScore.Focus()
                Me.txtCurScore.Select(0, Len(Me.txtCurScore.Text))
                If iCurPlayer = 1 Then
                    iCurPlayer = 2
                    Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
                Else
                    iCurPlayer = 1
                    Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
                End If
                iCurDart = 1
                Call sbResetLBLDartScores()
                Exit Sub

            ElseIf CInt(Me.txtCurScore.Text) = CInt(Me.txtRemainPlayer2.Text) Then
                'If sDLastDart is not equal to D, go to the other player.
                If sDLastDart <> "D" Then
                    'RESET THE TAB AND GO TO PLAYER1
                    Call sbResetLBLDartScores()
                    ' Reaching zero without a double gives the throw back to player 1 and leaves
                    ' the remaining score untouched.
                    iCurPlayer = 1
                    Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
                    Me.txtCurScore.Text = "0"
                    Me.txtCurScore.Focus()
                    Me.txtCurScore.Select(0, Len(Me.txtCurScore.Text))
                    iCurDart = 1
                    Exit Sub
                Else
                    If CInt(Me.txtCurScore.Text) > iHighestOutshot Then
                        ' For player 2, a message box shows the old and the new highest outshot
                        ' before the record is replaced.
                        MsgBox("highest out is now higher (player 2): " & iHighestOutshot & " and the new " & Me.txtCurScore.Text)
                        iHighestOutshot = CInt(Me.txtCurScore.Text)
                        sPlayerHighestOutshot = Me.txtPlayer2.Text
                    End If

                    iLegsPlayer2 = iLegsPlayer2 + 1
                    If iLegsPlayer2 = iRealLegsToWin Then
                        MsgBox(Me.txtPlayer2.Text & " won the SET.")
                        iSetsPlayer2 = iSetsPlayer2 + 1
                        Call sbResetSet()
                        If iSetsPlayer2 = iRealSetsToWin Then
                            MsgBox(Me.txtPlayer2.Text & " won the GAME" & vbCrLf & _
                                   "Highest outshot in game by " & sPlayerHighestOutshot & _
                                   " with " & iHighestOutshot)
                            Call sbResetGame()
                        End If
                    Else
                        MsgBox("Leg won by " & Me.txtPlayer2.Text)
                        Call sbResetLeg()
                    End If
                End If
                Exit Sub

            Else
                ' Ordinary score for player 2, recorded and recomputed the same way as for player
                ' 1.
                Me.lstPlayer2.Items.Add(Me.txtCurScore.Text)
                iSpeler2Score = iSpeler2Score + CInt(Me.txtCurScore.Text)
                Call Me.sbGetWhatsLeft()
            End If
        End If

        ' Shared end for a recorded score: the other player takes the throw, the dart display is
        ' cleared, and the entry box is zeroed and selected.
        If iCurPlayer = 1 Then
            iCurPlayer = 2
            Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
        Else
            iCurPlayer = 1
            Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
        End If
        iCurDart = 1
        Call sbResetLBLDartScores()
        Me.txtCurScore.Text = "0"
        Me.txtCurScore.Focus()
        ' Selecting the "0" lets the next total be typed straight over it.
        Me.txtCurScore.Select(0, Len(Me.txtCurScore.Text))
    End Sub
    ''' <summary>
    ''' Recomputes the current player's remaining score and average from that player's list alone.
    ''' For example, with a start of 501 and list entries 100, 60 and 45, the total is 205, the
    ''' remaining score is 296 and the average is 205 / 3, shown as "68.33".
    ''' </summary>
    Private Sub sbGetWhatsLeft()
        Dim iTotalnow As Integer = 0
        Dim icounts As Integer = 0
        If Me.iCurPlayer = 1 Then
            For Each scoreobj As Object In lstPlayer1.Items
                iTotalnow += CInt(scoreobj)
                icounts += 1
            Next

            ' This uses txtScoreToThrow's text rather than iScoreToThrow, so editing the box in
            ' the middle of a leg changes the remaining score on the next recorded throw.
            Me.txtRemainPlayer1.Text = (CInt(Me.txtScoreToThrow.Text) - iTotalnow).ToString
            ' It is called only right after an item is added, so icounts is at least 1 here.
            Me.txtAveragePlayer1.Text = Format(CType(iTotalnow / icounts, Decimal), "###0.00")

        Else
            '--------------------------------------------------------------------------------
            'calculations for curplayer = 2
            For Each scoreobj As Object In Me.lstPlayer2.Items
                iTotalnow += CInt(scoreobj)
                icounts += 1
            Next

            Me.txtRemainPlayer2.Text = (CInt(Me.txtScoreToThrow.Text) - iTotalnow).ToString
            Me.txtAveragePlayer2.Text = Format(CType(iTotalnow / icounts, Decimal), "###0.00")
        End If
    End Sub
    Private Sub txtBestOfLegs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Replaces text that is not a number, including an empty box, with "2".
    ''' </summary>
    Private Sub txtBestOfLegs_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If IsNumeric(Me.txtBestOfLegs.Text) = False Then Me.txtBestOfLegs.Text = "2"
    End Sub
    Private Sub txtScoreToThrow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub txtScoreToThrow_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtScoreToThrow.LostFocus
        ' Follows the same rule, with 501 as the fallback starting score. The reset routines
        ' refill the remaining scores from iScoreToThrow, so it takes the box's value.
        If IsNumeric(Me.txtScoreToThrow.Text) = False Then Me.txtScoreToThrow.Text = "501"
        iScoreToThrow = CInt(Me.txtScoreToThrow.Text)
    End Sub
    Private Sub txtPlayer1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows player 1's name as the thrower whatever iCurPlayer holds.
        Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
    End Sub
    Private Sub mnuQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuQuit.Click
        ' End stops the whole application at once, skipping the form's normal closing events;
        ' Cancel leaves the game as it is.
        If MsgBox("Quit program?" & vbCrLf & "Please visit http://www.dartspage.example", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then End
    End Sub
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim fAbout As frmAbout
        fAbout = New frmAbout
        ' ShowDialog blocks until the About form closes, and a form shown this way is not disposed
        ' when it closes, hence the Dispose call.
        fAbout.ShowDialog()
        fAbout.Dispose()
    End Sub
    Private Sub txtPlayer1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles txtPlayer1.GotFocus
        ' lblYellow and lblDark serve only as colour sources: the name box takes the first colour
        ' while it has focus and the second after it loses focus.
        Me.txtPlayer1.BackColor = Me.lblYellow.BackColor
    End Sub
    Private Sub txtPlayer1_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles txtPlayer1.LostFocus
        Me.txtPlayer1.BackColor = Me.lblDark.BackColor
    End Sub
    Private Sub txtPlayer2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlayer2.TextChanged
        ' The thrower label follows player 2's name only while player 2 has the throw;
        ' txtPlayer1_TextChanged does the same for player 1.
        If Me.iCurPlayer = 2 Then Me.lblPlayerThrown.Text = Me.txtPlayer2.Text
    End Sub
    Private Sub txtPlayer2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlayer2.GotFocus
        Me.txtPlayer2.BackColor = Me.lblYellow.BackColor
    End Sub
    Private Sub txtPlayer2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlayer2.LostFocus
        Me.txtPlayer2.BackColor = Me.lblDark.BackColor
    End Sub
    Private Sub txtCurScore_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCurScore.KeyDown
        ' Pressing Enter in the score box submits the total exactly as the OK button does.
        If e.KeyCode = Keys.Enter Then
            Call Me.sbAddScore()
        End If
    End Sub
    Private Sub cmdAddScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddScore.Click
        Me.sbAddScore()
    End Sub
    Private Sub txtPlayer1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlayer1.TextChanged
        If Me.iCurPlayer = 1 Then Me.lblPlayerThrown.Text = Me.txtPlayer1.Text
    End Sub

End Class
