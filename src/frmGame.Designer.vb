Partial Class frmGame
    Inherits System.Windows.Forms.Form
    Friend WithEvents cmdResetGame As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSetsWonPlayer2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSetsWonPlayer1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtBestOfSets As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents picDart3 As System.Windows.Forms.PictureBox
    Friend WithEvents picDart2 As System.Windows.Forms.PictureBox
    Friend WithEvents picDart1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmdMissedDart As System.Windows.Forms.Button
    Friend WithEvents lblUndoDart3 As System.Windows.Forms.Label

End Class
