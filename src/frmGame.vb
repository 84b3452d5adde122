' Keeps the form's control references and a two-player game's state (scores, the current turn's
' darts, legs, sets, best throws) as fields shared by every member of this partial class.
' Construction runs the field initializers first and then InitializeComponent. Dispose releases
' the components container only on an explicit call, then always defers to the base form.
Imports System.Drawing.Drawing2D
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets members of the class attach to these controls' events with Handles clauses.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblYellow As System.Windows.Forms.Label
    Friend WithEvents lblDark As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtScoreToThrow As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBestOfLegs As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayerThrown As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuQuit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPlayer1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRemainPlayer1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRemainPlayer2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtLegsWonPlayer1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLegsWonPlayer2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAveragePlayer1 As System.Windows.Forms.TextBox
    Friend WithEvents lstPlayer1 As System.Windows.Forms.ListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAveragePlayer2 As System.Windows.Forms.TextBox
    Friend WithEvents lstPlayer2 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdAddScore As System.Windows.Forms.Button
    Friend WithEvents txtCurScore As System.Windows.Forms.TextBox
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents picDartBoard As System.Windows.Forms.PictureBox
    Friend WithEvents img As System.Windows.Forms.PictureBox
    Friend WithEvents lblDart1Score As System.Windows.Forms.Label
    Friend WithEvents lblDart2Score As System.Windows.Forms.Label
    Friend WithEvents lblDart3Score As System.Windows.Forms.Label
    Friend WithEvents lblUndoDart1 As System.Windows.Forms.Label
    Friend WithEvents lblUndoDart2 As System.Windows.Forms.Label
#End Region
    ''' <summary>
    ''' These collections start empty and lastPolygon starts as Nothing, so until shapes are added,
    ''' lookups find nothing and there is no previous path. GraphicsPath is why Drawing2D is
    ''' imported.
    ''' </summary>
    Dim polygons As ArrayList = New ArrayList
    Dim polygonNames As Hashtable = New Hashtable
    Dim lastPolygon As GraphicsPath = Nothing
    Dim iTel As Integer = 0
    Dim ToolTip1 As ToolTip = New ToolTip
    ''' <summary>
    ''' With best of 3 legs and sets, the to-win values of 2 are the least count above half (3 \ 2 +
    ''' 1 = 2).
    ''' </summary>
    Dim iScoreToThrow As Integer = 501
    Dim iBestOfLegs As Integer = 3
    Dim iBestOfSets As Integer = 3
    Dim iRealLegsToWin As Integer = 2
    Dim iRealSetsToWin As Integer = 2
    ''' <summary>
    ''' Fields without an initializer take VB defaults: Integers start at 0 and
    ''' sPlayerHighestOutshot at Nothing, not an empty string.
    ''' </summary>
    Dim iSpeler1Score As Integer
    Dim iSpeler2Score As Integer
    Dim iCurDart As Integer
    Dim iDart1 As Integer = 0
    Dim iDart2 As Integer = 0
    Dim iDart3 As Integer = 0
    Dim iCurPlayer As Integer = 1
    Dim iLegsPlayer1 As Integer
    Dim iLegsPlayer2 As Integer
    Dim iSetsPlayer1 As Integer = 0
    Dim iSetsPlayer2 As Integer = 0
    Dim sDLastDart As String = ""
    Dim iHighestThrow As Integer = 0
    Dim iHighestOutshot As Integer = 0
    Dim sPlayerHighestOutshot As String
    ''' <summary>
    ''' This stays Nothing until a component is placed in it, which is why Dispose tests it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        ' VB runs the field initializers right after this call, so defaults and collections exist
        ' before InitializeComponent.
        MyBase.New()

        'Required by the Windows Form Designer
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not during finalization, so managed
        ' components are released only then.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs in both cases so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub


End Class
