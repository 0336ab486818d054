<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SearchBluePictureBox = New System.Windows.Forms.PictureBox()
        Me.SearchGreenPictureBox = New System.Windows.Forms.PictureBox()
        Me.SearchRedPictureBox = New System.Windows.Forms.PictureBox()
        Me.SearchingPictureBox = New System.Windows.Forms.PictureBox()
        Me.TextPictureBox = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'SearchBluePictureBox
        '
        Me.SearchBluePictureBox.Image = Global.My.Resources.Resources.SearchBlue
        Me.SearchBluePictureBox.Location = New System.Drawing.Point(12, 12)
        Me.SearchBluePictureBox.Name = "SearchBluePictureBox"
        Me.SearchBluePictureBox.Size = New System.Drawing.Size(32, 32)
        '
        'SearchGreenPictureBox
        '
        Me.SearchGreenPictureBox.Image = Global.My.Resources.Resources.SearchGreen
        Me.SearchGreenPictureBox.Location = New System.Drawing.Point(50, 12)
        Me.SearchGreenPictureBox.Name = "SearchGreenPictureBox"
        Me.SearchGreenPictureBox.Size = New System.Drawing.Size(32, 32)
        '
        'SearchRedPictureBox
        '
        Me.SearchRedPictureBox.Image = Global.My.Resources.Resources.SearchRed
        Me.SearchRedPictureBox.Location = New System.Drawing.Point(88, 12)
        Me.SearchRedPictureBox.Name = "SearchRedPictureBox"
        Me.SearchRedPictureBox.Size = New System.Drawing.Size(32, 32)
        '
        'SearchingPictureBox
        '
        Me.SearchingPictureBox.Image = Global.My.Resources.Resources.searching
        Me.SearchingPictureBox.Location = New System.Drawing.Point(126, 12)
        Me.SearchingPictureBox.Name = "SearchingPictureBox"
        Me.SearchingPictureBox.Size = New System.Drawing.Size(32, 32)
        '
        'TextPictureBox
        '
        Me.TextPictureBox.Image = Global.My.Resources.Resources.text
        Me.TextPictureBox.Location = New System.Drawing.Point(164, 12)
        Me.TextPictureBox.Name = "TextPictureBox"
        Me.TextPictureBox.Size = New System.Drawing.Size(32, 32)
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(208, 56)
        Me.Controls.Add(Me.SearchBluePictureBox)
        Me.Controls.Add(Me.SearchGreenPictureBox)
        Me.Controls.Add(Me.SearchRedPictureBox)
        Me.Controls.Add(Me.SearchingPictureBox)
        Me.Controls.Add(Me.TextPictureBox)
        Me.Name = "MainForm"
        Me.Text = "SmartShopper"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SearchBluePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SearchGreenPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SearchRedPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SearchingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TextPictureBox As System.Windows.Forms.PictureBox
End Class
