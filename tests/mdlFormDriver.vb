Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms as a player would: opens the game window as mdlMain does, raises the
''' mouse, key, click and focus events that the forms' handlers listen to, and answers the dialogs
''' that those handlers show.
''' </summary>
Module mdlFormDriver

    ''' <summary>
    ''' A point inside each region the tests aim at, in picDartBoard's client pixels, the space of the
    ''' regions' points. "Off" lies outside every region.
    ''' </summary>
    Friend ReadOnly ptRegions As New Dictionary(Of String, Point) From {
        {"T20", New Point(298, 163)}, {"S20", New Point(295, 114)}, {"D20", New Point(299, 80)},
        {"T19", New Point(258, 425)}, {"D12", New Point(171, 124)}, {"D10", New Point(507, 361)},
        {"T8", New Point(175, 344)}, {"S5", New Point(241, 125)}, {"S1", New Point(353, 116)},
        {"Off", New Point(10, 10)}}

    ''' <summary>
    ''' Opens the game window the way mdlMain.Main does, but with Show so the test goes on.
    ''' </summary>
    Friend Function fnOpenGame() As frmGame
        strAppTitle = "DartsWare Lite by Example Studio"
        Call sbMakeAppPath()
        Dim frm As New frmGame
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Raises an event of a control through its protected On... method, as Windows Forms does.
    ''' </summary>
    Friend Sub sbRaise(ByVal ctl As Control, ByVal sEvent As String, ByVal e As EventArgs)
        GetType(Control).GetMethod("On" & sEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {e.GetType()}, Nothing).Invoke(ctl, New Object() {e})
    End Sub

    ''' <summary>
    ''' Moves the mouse over, or presses it on, the named point of the board.
    ''' </summary>
    Friend Sub sbMouse(ByVal picBoard As PictureBox, ByVal sEvent As String, ByVal sRegion As String)
        Call sbRaise(picBoard, sEvent, New MouseEventArgs(MouseButtons.Left, 1, ptRegions(sRegion).X, ptRegions(sRegion).Y, 0))
    End Sub

    ''' <summary>
    ''' Throws one dart at each named region, then presses OK.
    ''' </summary>
    Friend Sub sbThrowTurn(ByVal frm As frmGame, ByVal ParamArray sRegions() As String)
        For Each sRegion As String In sRegions
            Call sbMouse(frm.picDartBoard, "MouseDown", sRegion)
        Next
        frm.cmdAddScore.PerformClick()
    End Sub

    ''' <summary>
    ''' Player 1 takes out 501 in nine darts while player 2 scores nothing; player 2 throws first
    ''' when on throw at the start. Returns the messages shown on the way.
    ''' </summary>
    Friend Function fnNineDartLeg(ByVal frm As frmGame) As List(Of String)
        Return fnAnswerDialogs(
            Sub()
                If frm.lblPlayerThrown.Text = frm.txtPlayer2.Text Then Call sbThrowTurn(frm)
                Call sbThrowTurn(frm, "T20", "T20", "T20")
                Call sbThrowTurn(frm)
                Call sbThrowTurn(frm, "T20", "T20", "T20")
                Call sbThrowTurn(frm)
                Call sbThrowTurn(frm, "T20", "T19", "D12")
            End Sub)
    End Function

    ''' <summary>
    ''' Runs sAction while a timer answers every modal dialog it opens: a message box is closed and
    ''' its text kept, any other dialog has the text of its labels kept and its accept button
    ''' pressed. Returns what was kept, in order. Mono's message box keeps its text in msgbox_text.
    ''' </summary>
    Friend Function fnAnswerDialogs(ByVal sAction As Action) As List(Of String)
        Dim lstSeen As New List(Of String)
        Dim tmrAnswer As New Timer With {.Interval = 50}
        AddHandler tmrAnswer.Tick,
            Sub()
                For Each frmOpen As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If Not frmOpen.Modal Then Continue For
                    Dim fldText As FieldInfo = frmOpen.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If fldText IsNot Nothing Then
                        lstSeen.Add(CStr(fldText.GetValue(frmOpen)))
                        frmOpen.Close()
                    Else
                        lstSeen.Add(String.Join("|", frmOpen.Controls.OfType(Of Label)().Select(Function(lbl) lbl.Text).Reverse()))
                        CType(frmOpen.AcceptButton, Button).PerformClick()
                    End If
                Next
            End Sub
        tmrAnswer.Start()
        Try
            sAction()
        Finally
            tmrAnswer.Dispose()
        End Try
        Return lstSeen
    End Function

    ''' <summary>
    ''' Reads a private field of a form, such as its regions or the outline it draws.
    ''' </summary>
    Friend Function fnField(ByVal frm As Form, ByVal sName As String) As Object
        Return frm.GetType().GetField(sName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
    End Function

End Module
