Imports System.Drawing.Drawing2D

''' <summary>
''' The jobs of the game window, each through the real frmGame after Show.
''' </summary>
Public Class frmGameTests

    <Fact>
    Public Sub OpensWithItsPicturesAndBuildsTheBoardRegions()
        Using frm As frmGame = fnOpenGame()
            Assert.Equal("DartsWare Lite by Example Studio", frm.Text)
            Assert.Equal(New Size(600, 600), frm.picDartBoard.Image.Size)
            Assert.NotNull(frm.img.Image)
            Assert.NotNull(frm.picDart1.Image)
            Assert.NotNull(frm.picDart2.Image)
            Assert.NotNull(frm.picDart3.Image)
            Assert.NotNull(frm.Icon)
            Assert.Equal(82, CType(fnField(frm, "polygons"), ArrayList).Count)
        End Using
    End Sub

    <Fact>
    Public Sub MenuAboutShowsTheTitleAndTheVersionUntilOK()
        Using frm As frmGame = fnOpenGame()
            Dim lstSeen As List(Of String) = fnAnswerDialogs(Sub() frm.mnuAbout.PerformClick())
            Assert.Equal({"DartsWare Lite by Example Studio|Version 1.0.0"}, lstSeen)
            Assert.Empty(Application.OpenForms.OfType(Of frmAbout)())
        End Using
    End Sub

End Class
