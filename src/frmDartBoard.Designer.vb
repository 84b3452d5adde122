Partial Class frmDartBoard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents picDartBoard As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDartBoard))
        Me.picDartBoard = New System.Windows.Forms.PictureBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'picDartBoard
        '
        Me.picDartBoard.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.picDartBoard.Image = CType(resources.GetObject("picDartBoard.Image"), System.Drawing.Image)
        Me.picDartBoard.Location = New System.Drawing.Point(0, 0)
        Me.picDartBoard.Name = "picDartBoard"
        Me.picDartBoard.Size = New System.Drawing.Size(600, 600)
        Me.picDartBoard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDartBoard.TabIndex = 1
        Me.picDartBoard.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(464, 16)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(128, 352)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "TextBox2"
        Me.TextBox2.Visible = False
        '
        'frmDartBoard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(600, 598)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.picDartBoard)
        Me.Name = "frmDartBoard"
        Me.Text = "DartBoard V 1.0.0"
        Me.ResumeLayout(False)

    End Sub

End Class
