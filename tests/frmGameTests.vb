Imports System.Drawing.Drawing2D

''' <summary>
''' The jobs of the game window, each through the real frmGame after Show.
''' </summary>
Public Class frmGameTests

    <Fact>
    Public Sub OpensWithItsPicturesAndBuildsTheBoardRegions()
        ' fnOpenGame sets strAppTitle and calls sbMakeAppPath before it builds the form, so the
        ' caption checked next is that title.
        Using frm As frmGame = fnOpenGame()
            Assert.Equal("DartsWare Lite by Example Studio", frm.Text)
            Assert.Equal(New Size(600, 600), frm.picDartBoard.Image.Size)
            Assert.NotNull(frm.img.Image)
            Assert.NotNull(frm.picDart1.Image)
            Assert.NotNull(frm.picDart2.Image)
            Assert.NotNull(frm.picDart3.Image)
            Assert.NotNull(frm.Icon)
            ' The board regions are already in polygons once the form has been shown, and every
            ' hover and click test below depends on them.
            Assert.Equal(82, CType(fnField(frm, "polygons"), ArrayList).Count)
        End Using
    End Sub

    <Fact>
    Public Sub MenuAboutShowsTheTitleAndTheVersionUntilOK()
        Using frm As frmGame = fnOpenGame()
            ' The About box is modal, so fnAnswerDialogs joins its label texts with a bar in
            ' reverse control order and presses its accept button, which must close it.
            Dim lstSeen As List(Of String) = fnAnswerDialogs(Sub() frm.mnuAbout.PerformClick())
            Assert.Equal({"DartsWare Lite by Example Studio|Version 1.0.0"}, lstSeen)
            Assert.Empty(Application.OpenForms.OfType(Of frmAbout)())
        End Using
    End Sub

    <Fact>
    Public Sub BoardHoverOutlinesTheRegionAndShowsItsPointsAsTooltip()
        Using frm As frmGame = fnOpenGame()
            ' Hovering records the region's GraphicsPath in lastPolygon, which polygonNames maps
            ' back to the name, and the tooltip adds the region's points, 3 × 20 = 60 for T20.
            Call sbMouse(frm.picDartBoard, "MouseMove", "T20")
            Dim gpOutline As GraphicsPath = fnField(frm, "lastPolygon")
            Assert.Equal("T20", CType(fnField(frm, "polygonNames"), Hashtable)(gpOutline))
            Assert.Equal("T20  =  60", CType(fnField(frm, "ToolTip1"), ToolTip).GetToolTip(frm.picDartBoard))

            ' Leaving every region must clear both the outline and the tooltip rather than keep
            ' the last ones.
            Call sbMouse(frm.picDartBoard, "MouseMove", "Off")
            Assert.Null(fnField(frm, "lastPolygon"))
            Assert.Equal("", CType(fnField(frm, "ToolTip1"), ToolTip).GetToolTip(frm.picDartBoard))
        End Using
    End Sub

    <Fact>
    Public Sub BoardClicksFillTheThreeSlotsInTurnAndAddUpTheTurn()
        Using frm As frmGame = fnOpenGame()
            ' Each board press fills the lowest empty slot and shows only that slot's score, undo
            ' label and dart picture, while the later slots stay hidden.
            Call sbMouse(frm.picDartBoard, "MouseDown", "T20")
            Assert.Equal("60", frm.lblDart1Score.Text)
            Assert.True(frm.lblDart1Score.Visible And frm.lblUndoDart1.Visible And frm.picDart1.Visible)
            Assert.False(frm.lblDart2Score.Visible Or frm.lblUndoDart2.Visible Or frm.picDart2.Visible)
            ' txtCurScore is the running sum of the slots: 60 now, then 60 + 20 + 40 = 120 after
            ' three darts.
            Assert.Equal("60", frm.txtCurScore.Text)

            Call sbMouse(frm.picDartBoard, "MouseDown", "S20")
            Assert.Equal("20", frm.lblDart2Score.Text)
            Assert.True(frm.lblDart2Score.Visible And frm.lblUndoDart2.Visible And frm.picDart2.Visible)
            Call sbMouse(frm.picDartBoard, "MouseDown", "D20")
            Assert.Equal("40", frm.lblDart3Score.Text)
            Assert.True(frm.lblDart3Score.Visible And frm.lblUndoDart3.Visible And frm.picDart3.Visible)
            Assert.Equal("120", frm.txtCurScore.Text)

            ' A fourth dart finds no slot.
            Call sbMouse(frm.picDartBoard, "MouseDown", "T20")
            ' Neither the total nor any slot changes, so a fourth press is dropped rather than
            ' replacing a dart.
            Assert.Equal("120", frm.txtCurScore.Text)
            Assert.Equal({"60", "20", "40"}, {frm.lblDart1Score.Text, frm.lblDart2Score.Text, frm.lblDart3Score.Text})
        End Using
    End Sub

    <Fact>
    Public Sub MissedDartUsesASlotWorthNothing()
        Using frm As frmGame = fnOpenGame()
            Call sbMouse(frm.picDartBoard, "MouseDown", "T20")
            ' The missed-dart button takes the next slot, slot 2 here, with a score of 0, so it
            ' counts as one of the three darts without changing the 60.
            frm.cmdMissedDart.PerformClick()
            Assert.Equal("0", frm.lblDart2Score.Text)
            Assert.True(frm.lblDart2Score.Visible And frm.picDart2.Visible)
            Assert.Equal("60", frm.txtCurScore.Text)

            ' The next board dart therefore lands in slot 3, and the total becomes 60 + 20 = 80.
            Call sbMouse(frm.picDartBoard, "MouseDown", "S20")
            Assert.Equal("20", frm.lblDart3Score.Text)
            Assert.Equal("80", frm.txtCurScore.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UndoTakesOffTheDartAndEveryLaterOne()
        Using frm As frmGame = fnOpenGame()
            ' The slots hold 60, 5 and 1, so the turn total is 66.
            Call sbMouse(frm.picDartBoard, "MouseDown", "T20")
            Call sbMouse(frm.picDartBoard, "MouseDown", "S5")
            Call sbMouse(frm.picDartBoard, "MouseDown", "S1")
            Assert.Equal("66", frm.txtCurScore.Text)

            ' Undoing slot 3 subtracts its 1 (66 − 1 = 65) and hides that slot again.
            Call sbRaise(frm.lblUndoDart3, "Click", EventArgs.Empty)
            Assert.Equal("65", frm.txtCurScore.Text)
            Assert.False(frm.lblDart3Score.Visible Or frm.lblUndoDart3.Visible Or frm.picDart3.Visible)

            ' Undoing slot 2 subtracts its 5, which leaves slot 1's 60 as the only dart.
            Call sbRaise(frm.lblUndoDart2, "Click", EventArgs.Empty)
            Assert.Equal("60", frm.txtCurScore.Text)
            Assert.False(frm.lblDart2Score.Visible Or frm.lblUndoDart2.Visible Or frm.picDart2.Visible)
            Assert.True(frm.lblDart1Score.Visible)

            ' The next dart refills slot 2.
            Call sbMouse(frm.picDartBoard, "MouseDown", "D20")
            ' The freed slot 2 is reused before any higher slot: 60 + 40 = 100.
            Assert.Equal("40", frm.lblDart2Score.Text)
            Assert.True(frm.lblDart2Score.Visible)
            Assert.Equal("100", frm.txtCurScore.Text)

            ' Undoing slot 1 also takes off the dart in slot 2, so the total falls from 100 to 0
            ' and the next press goes back into slot 1.
            Call sbRaise(frm.lblUndoDart1, "Click", EventArgs.Empty)
            Assert.Equal("0", frm.txtCurScore.Text)
            Assert.False(frm.lblDart1Score.Visible Or frm.lblDart2Score.Visible Or frm.picDart1.Visible)
            Call sbMouse(frm.picDartBoard, "MouseDown", "S20")
            Assert.Equal("20", frm.lblDart1Score.Text)

            ' With 24 left, D12 and a stray S1: undoing S1 leaves the double as the last dart.
            Call sbRaise(frm.lblUndoDart1, "Click", EventArgs.Empty)
            ' After the board is cleared, player 1 scores 180, 180 and 60 + 57 = 117 while player
            ' 2 submits empty turns, which leaves 501 − 477 = 24.
            Call sbThrowTurn(frm, "T20", "T20", "T20")
            Call sbThrowTurn(frm)
            Call sbThrowTurn(frm, "T20", "T20", "T20")
            Call sbThrowTurn(frm)
            Call sbThrowTurn(frm, "T20", "T19")
            Call sbThrowTurn(frm)
            Call sbMouse(frm.picDartBoard, "MouseDown", "D12")
            Call sbMouse(frm.picDartBoard, "MouseDown", "S1")
            ' D12 (24) plus S1 makes 25, more than is left, and removing S1 brings the total to
            ' exactly 24 with the double last, so OK wins the leg instead of busting.
            Call sbRaise(frm.lblUndoDart2, "Click", EventArgs.Empty)
            Assert.Equal({"Leg won by " & frm.txtPlayer1.Text}, fnAnswerDialogs(Sub() frm.cmdAddScore.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub SubmittedTurnGoesToTheHistoryAndPassesTheThrow()
        Using frm As frmGame = fnOpenGame()
            ' The names are set before any turn so that lblPlayerThrown can be checked against
            ' them as the throw passes.
            frm.txtPlayer1.Text = "Ann"
            frm.txtPlayer2.Text = "Bob"

            Call sbThrowTurn(frm, "T20", "S20")
            ' The submitted 60 + 20 = 80 goes into the history list, the remainder becomes 501 −
            ' 80 = 421, and the average over one turn is 80.00, shown with two decimals.
            Assert.Equal({"80"}, frm.lstPlayer1.Items.Cast(Of String)())
            Assert.Equal("421", frm.txtRemainPlayer1.Text)
            Assert.Equal("80.00", frm.txtAveragePlayer1.Text)
            ' Submitting hands the throw to the other player and clears the turn, so the total is
            ' 0 and every slot is hidden.
            Assert.Equal("Bob", frm.lblPlayerThrown.Text)
            Assert.Equal("0", frm.txtCurScore.Text)
            Assert.False(frm.lblDart1Score.Visible Or frm.picDart2.Visible)

            ' Enter in the score box submits as OK does.
            Call sbMouse(frm.picDartBoard, "MouseDown", "T20")
            ' Enter in txtCurScore submits the total as OK does, so Bob's 60 leaves 501 − 60 =
            ' 441.
            Call sbRaise(frm.txtCurScore, "KeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal({"60"}, frm.lstPlayer2.Items.Cast(Of String)())
            Assert.Equal("441", frm.txtRemainPlayer2.Text)
            Assert.Equal("Ann", frm.lblPlayerThrown.Text)

            Call sbThrowTurn(frm, "S20")
            ' Ann's second turn gives 421 − 20 = 401 and an average of (80 + 20) / 2 = 50.00 per
            ' turn.
            Assert.Equal("401", frm.txtRemainPlayer1.Text)
            Assert.Equal("50.00", frm.txtAveragePlayer1.Text)

            ' A score above 180 is refused with a message and nothing else changes.
            frm.txtCurScore.Text = "181"
            ' The total can be typed in directly, and a value outside 0 to 180 shows a message and
            ' is not submitted.
            Assert.Equal({"The score can only be a numeric value between 0 and 180!"}, fnAnswerDialogs(Sub() frm.cmdAddScore.PerformClick()))
            ' Bob's history still holds one turn and he stays on throw, so the refused score
            ' changed nothing.
            Assert.Single(frm.lstPlayer2.Items)
            Assert.Equal("Bob", frm.lblPlayerThrown.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BustsLeaveTheRemainderAndPassTheThrow()
        Using frm As frmGame = fnOpenGame()
            ' Two 180s, with empty turns for player 2 between them, leave 501 − 360 = 141.
            Call sbThrowTurn(frm, "T20", "T20", "T20")
            Call sbThrowTurn(frm)
            Call sbThrowTurn(frm, "T20", "T20", "T20")
            Call sbThrowTurn(frm)
            Assert.Equal("141", frm.txtRemainPlayer1.Text)

            ' 140 would leave 1, which no double finishes.
            Assert.Empty(fnAnswerDialogs(Sub() Call sbThrowTurn(frm, "T20", "T20", "D10")))
            ' The bust shows no message, keeps the remainder at 141 and still hands the throw to
            ' player 2.
            Assert.Equal("141", frm.txtRemainPlayer1.Text)
            Assert.Equal(frm.txtPlayer2.Text, frm.lblPlayerThrown.Text)
            ' Player 2 submits an empty turn so that player 1 is back on throw.
            Call sbThrowTurn(frm)

            ' More than is left.
            Dim lstSeen As List(Of String) = fnAnswerDialogs(Sub() Call sbThrowTurn(frm, "T20", "T20", "T20"))
            ' A total of 180 against 141 shows one message and is otherwise treated as a bust in
            ' the same way.
            Assert.StartsWith("Too much!", Assert.Single(lstSeen))
            Assert.Equal("141", frm.txtRemainPlayer1.Text)
            Assert.Equal(frm.txtPlayer2.Text, frm.lblPlayerThrown.Text)
            Call sbThrowTurn(frm)

            ' The exact score with a treble as last dart.
            Assert.Empty(fnAnswerDialogs(Sub() Call sbThrowTurn(frm, "T19", "T20", "T8")))
            ' 57 + 60 + 24 = 141 matches the remainder, but with a treble last it busts: there is
            ' no message and no leg, and the history keeps only the two 180s.
            Assert.Equal("141", frm.txtRemainPlayer1.Text)
            Assert.Equal(frm.txtPlayer2.Text, frm.lblPlayerThrown.Text)
            Assert.Equal(2, frm.lstPlayer1.Items.Count)
            Assert.Equal("0", frm.txtLegsWonPlayer1.Text)
            Call sbThrowTurn(frm)

            ' A stray click on a double after the third dart records nothing: the treble stays last.
            Assert.Empty(fnAnswerDialogs(Sub() Call sbThrowTurn(frm, "T19", "T20", "T8", "D20")))
            ' The D20 press after three darts is dropped, so T8 is still last and the turn busts
            ' as before.
            Assert.Equal("141", frm.txtRemainPlayer1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LegSetAndGameAreWonOnADouble()
        Using frm As frmGame = fnOpenGame()
            frm.txtPlayer1.Text = "Ann"
            frm.txtPlayer2.Text = "Bob"

            ' fnNineDartLeg gives player 1 turns of 180, 180 and 141 finishing on D12, and winning
            ' the leg counts it, clears the history and puts both remainders back to 501.
            Assert.Equal({"Leg won by Ann"}, fnNineDartLeg(frm))
            Assert.Equal("1", frm.txtLegsWonPlayer1.Text)
            Assert.Empty(frm.lstPlayer1.Items)
            Assert.Equal({"501", "501"}, {frm.txtRemainPlayer1.Text, frm.txtRemainPlayer2.Text})
            ' The other player starts the next leg.
            Assert.Equal("Bob", frm.lblPlayerThrown.Text)

            ' A second leg won takes the set, so only the set message shows, the set is counted
            ' and the leg count goes back to 0.
            Assert.Equal({"Ann won the SET."}, fnNineDartLeg(frm))
            Assert.Equal("1", frm.txtSetsWonPlayer1.Text)
            Assert.Equal("0", frm.txtLegsWonPlayer1.Text)
            Assert.Empty(frm.lstPlayer2.Items)
            ' Ann starts this leg because Bob started the previous one.
            Assert.Equal("Ann", frm.lblPlayerThrown.Text)

            Assert.Equal({"Leg won by Ann"}, fnNineDartLeg(frm))
            ' The fourth leg wins a second set and with it the game, and the message names the
            ' highest outshot, the 141 finished in each leg.
            Assert.Equal({"Ann won the SET.", "Ann won the GAME" & vbCrLf & "Highest outshot in game by Ann with 141"}, fnNineDartLeg(frm))
            ' Winning the game resets every set and leg count and both remainders, and Ann is on
            ' throw.
            Assert.Equal({"0", "0", "0", "0"}, {frm.txtSetsWonPlayer1.Text, frm.txtSetsWonPlayer2.Text, frm.txtLegsWonPlayer1.Text, frm.txtLegsWonPlayer2.Text})
            Assert.Equal("501", frm.txtRemainPlayer1.Text)
            Assert.Equal("Ann", frm.lblPlayerThrown.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartNewGamePutsEverythingBackToTheStart()
        Using frm As frmGame = fnOpenGame()
            ' Every counter is moved from its start value first: a leg is won, a turn is submitted
            ' and a dart is left waiting in a slot.
            Call fnNineDartLeg(frm)
            Call sbThrowTurn(frm, "T20")
            Call sbMouse(frm.picDartBoard, "MouseDown", "S20")

            ' Reset returns counts, histories, remainders, averages and the turn total to their
            ' start values, and it gives the throw to player 1.
            frm.cmdResetGame.PerformClick()
            Assert.Equal({"0", "0", "0", "0"}, {frm.txtSetsWonPlayer1.Text, frm.txtSetsWonPlayer2.Text, frm.txtLegsWonPlayer1.Text, frm.txtLegsWonPlayer2.Text})
            Assert.Empty(frm.lstPlayer1.Items)
            Assert.Empty(frm.lstPlayer2.Items)
            Assert.Equal({"501", "501"}, {frm.txtRemainPlayer1.Text, frm.txtRemainPlayer2.Text})
            Assert.Equal({"0", "0", "0"}, {frm.txtAveragePlayer1.Text, frm.txtAveragePlayer2.Text, frm.txtCurScore.Text})
            Assert.Equal(frm.txtPlayer1.Text, frm.lblPlayerThrown.Text)
            Assert.False(frm.lblDart1Score.Visible)

            ' The leg counted before the reset is gone: the next leg won is the first.
            Assert.Equal({"Leg won by " & frm.txtPlayer1.Text}, fnNineDartLeg(frm))
            ' The leg count is 1 again, so the leg won before the reset no longer counts toward
            ' the set.
            Assert.Equal("1", frm.txtLegsWonPlayer1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsFallBackWhenTheirBoxLosesFocus()
        Using frm As frmGame = fnOpenGame()
            For Each txtBestOf As TextBox In {frm.txtBestOfLegs, frm.txtBestOfSets}
                ' An even best-of value is refused with a message and replaced by 3.
                txtBestOf.Text = "4"
                Dim lstSeen As List(Of String) = fnAnswerDialogs(Sub() Call sbRaise(txtBestOf, "LostFocus", EventArgs.Empty))
                Assert.Contains("must be an ODD VALUE", Assert.Single(lstSeen))
                Assert.Equal("3", txtBestOf.Text)

                ' A non-numeric value is also replaced by 3, but without any message.
                txtBestOf.Text = "x"
                Assert.Empty(fnAnswerDialogs(Sub() Call sbRaise(txtBestOf, "LostFocus", EventArgs.Empty)))
                Assert.Equal("3", txtBestOf.Text)

                txtBestOf.Text = "5"
                ' An odd value is kept as typed.
                Call sbRaise(txtBestOf, "LostFocus", EventArgs.Empty)
                Assert.Equal("5", txtBestOf.Text)
            Next

            ' An empty Game box falls back to 501 when it loses focus.
            frm.txtScoreToThrow.Text = ""
            Call sbRaise(frm.txtScoreToThrow, "LostFocus", EventArgs.Empty)
            Assert.Equal("501", frm.txtScoreToThrow.Text)
            ' The next turn is scored against it.
            Call sbThrowTurn(frm, "T20")
            ' The turn is scored against that value: 501 − 60 = 441.
            Assert.Equal("441", frm.txtRemainPlayer1.Text)

            ' A new game starts from the score in the Game box.
            frm.txtScoreToThrow.Text = "301"
            Call sbRaise(frm.txtScoreToThrow, "LostFocus", EventArgs.Empty)
            ' Reset reads the Game box, so both players start from 301.
            frm.cmdResetGame.PerformClick()
            Assert.Equal({"301", "301"}, {frm.txtRemainPlayer1.Text, frm.txtRemainPlayer2.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TypedNameShowsOnlyForThePlayerOnThrow()
        Using frm As frmGame = fnOpenGame()
            frm.txtPlayer1.Text = "Ann"
            frm.txtPlayer2.Text = "Bob"
            ' The label shows the name as typed for player 1, who is on throw at the start.
            Assert.Equal("Ann", frm.lblPlayerThrown.Text)

            Call sbThrowTurn(frm, "T20")
            frm.txtPlayer2.Text = "Bobby"
            frm.txtPlayer1.Text = "Anna"
            ' After player 1's turn only player 2's edited name reaches the label, and player 1's
            ' edit does not.
            Assert.Equal("Bobby", frm.lblPlayerThrown.Text)
        End Using
    End Sub

End Class
