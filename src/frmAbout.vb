''' <summary>
''' The About dialog that the menu About of frmGame opens. It shows the program's title and its
''' version; OK closes it.
''' </summary>
Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Fills the version numbers of mdlMain from this program's assembly version and shows them as
    ''' Major.Minor.Revision under the title.
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objVersion As System.Version = GetType(frmAbout).Assembly.GetName().Version
        iVersionMajor = objVersion.Major
        iVersionMinor = objVersion.Minor
        iVersionRevision = objVersion.Revision

        Me.Text = "About " & strAppTitle
        Me.lblTitle.Text = strAppTitle
        Me.lblVersion.Text = "Version " & iVersionMajor & "." & iVersionMinor & "." & iVersionRevision
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

End Class
