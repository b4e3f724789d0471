Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents E50D As System.Windows.Forms.PictureBox
    Friend WithEvents E50E As System.Windows.Forms.PictureBox
    Friend WithEvents E50F As System.Windows.Forms.PictureBox
    Friend WithEvents E504 As System.Windows.Forms.PictureBox
    Friend WithEvents E505 As System.Windows.Forms.PictureBox
    Friend WithEvents E506 As System.Windows.Forms.PictureBox
    Friend WithEvents E507 As System.Windows.Forms.PictureBox
    Friend WithEvents E508 As System.Windows.Forms.PictureBox
    Friend WithEvents E509 As System.Windows.Forms.PictureBox
    Friend WithEvents E50A As System.Windows.Forms.PictureBox
    Friend WithEvents E503 As System.Windows.Forms.PictureBox
    Friend WithEvents E502 As System.Windows.Forms.PictureBox
    Friend WithEvents E501 As System.Windows.Forms.PictureBox
    Friend WithEvents E51A As System.Windows.Forms.PictureBox
    Friend WithEvents E51B As System.Windows.Forms.PictureBox
    Friend WithEvents E51C As System.Windows.Forms.PictureBox
    Friend WithEvents E51D As System.Windows.Forms.PictureBox
    Friend WithEvents E51E As System.Windows.Forms.PictureBox
    Friend WithEvents E513 As System.Windows.Forms.PictureBox
    Friend WithEvents E514 As System.Windows.Forms.PictureBox
    Friend WithEvents E515 As System.Windows.Forms.PictureBox
    Friend WithEvents E516 As System.Windows.Forms.PictureBox
    Friend WithEvents E517 As System.Windows.Forms.PictureBox
    Friend WithEvents E518 As System.Windows.Forms.PictureBox
    Friend WithEvents E519 As System.Windows.Forms.PictureBox
    Friend WithEvents E512 As System.Windows.Forms.PictureBox
    Friend WithEvents E511 As System.Windows.Forms.PictureBox
    Friend WithEvents E510 As System.Windows.Forms.PictureBox
End Class
