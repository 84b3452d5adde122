' Startup module that fills shared fields with the title and a backslash-ending startup folder,
' then runs the game form modally.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms

Module mdlMain
    Public strAppPath As String
    Public strAppTitle As String
    Public iVersionMajor As Integer
    Public iVersionMinor As Integer
    Public iVersionRevision As Integer
    Public frmStart As frmGame
    <STAThread()> _
    Sub Main()
        strAppTitle = "DartsWare Lite by Example Studio"
        sbMakeAppPath()

        frmStart = New frmGame

        ' ShowDialog blocks here until the game form closes.
        frmStart.ShowDialog()
        frmStart.Text = strAppTitle
    End Sub

    Sub sbMakeAppPath()
        ' Adds a trailing backslash only when missing, so "C:\Games" becomes "C:\Games\" and a
        ' file name can be appended directly.
        If Microsoft.VisualBasic.Right(System.Windows.Forms.Application.StartupPath, 1) = "\" Then
            strAppPath = System.Windows.Forms.Application.StartupPath
        Else
            strAppPath = System.Windows.Forms.Application.StartupPath & "\"
        End If
    End Sub
End Module
