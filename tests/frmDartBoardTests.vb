''' <summary>
''' The board tester's job, through the real frmDartBoard after Show.
''' </summary>
Public Class frmDartBoardTests

    <Fact>
    Public Sub HoverOutlinesTheRegionAndAClickShowsItsLabel()
        Using frm As New frmDartBoard
            frm.Show()
            Application.DoEvents()

            ' Hovering at the T20 point must leave lastPolygon as the region that polygonNames
            ' maps to T20, and must set that same name as the board's tooltip.
            Call sbMouse(frm.picDartBoard, "MouseMove", "T20")
            Assert.Equal("T20", CType(fnField(frm, "polygonNames"), Hashtable)(fnField(frm, "lastPolygon")))
            Assert.Equal("T20", CType(fnField(frm, "ToolTip1"), ToolTip).GetToolTip(frm.picDartBoard))

            ' A press shows one dialog with the region's label, and a press off every region shows
            ' 0.
            Assert.Equal({"T20"}, fnAnswerDialogs(Sub() Call sbMouse(frm.picDartBoard, "MouseDown", "T20")))
            Assert.Equal({"0"}, fnAnswerDialogs(Sub() Call sbMouse(frm.picDartBoard, "MouseDown", "Off")))
        End Using
    End Sub

End Class
