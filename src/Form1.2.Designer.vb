Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents E415 As System.Windows.Forms.PictureBox
    Friend WithEvents E416 As System.Windows.Forms.PictureBox
    Friend WithEvents E417 As System.Windows.Forms.PictureBox
    Friend WithEvents E418 As System.Windows.Forms.PictureBox
    Friend WithEvents E419 As System.Windows.Forms.PictureBox
    Friend WithEvents E412 As System.Windows.Forms.PictureBox
    Friend WithEvents E411 As System.Windows.Forms.PictureBox
    Friend WithEvents E410 As System.Windows.Forms.PictureBox
    Friend WithEvents E422 As System.Windows.Forms.PictureBox
    Friend WithEvents E423 As System.Windows.Forms.PictureBox
    Friend WithEvents E424 As System.Windows.Forms.PictureBox
    Friend WithEvents E421 As System.Windows.Forms.PictureBox
    Friend WithEvents E420 As System.Windows.Forms.PictureBox
    Friend WithEvents E41F As System.Windows.Forms.PictureBox
    Friend WithEvents E42F As System.Windows.Forms.PictureBox
    Friend WithEvents E42E As System.Windows.Forms.PictureBox
    Friend WithEvents E429 As System.Windows.Forms.PictureBox
    Friend WithEvents E42A As System.Windows.Forms.PictureBox
    Friend WithEvents E42B As System.Windows.Forms.PictureBox
    Friend WithEvents E42C As System.Windows.Forms.PictureBox
    Friend WithEvents E42D As System.Windows.Forms.PictureBox
    Friend WithEvents E425 As System.Windows.Forms.PictureBox
    Friend WithEvents E426 As System.Windows.Forms.PictureBox
    Friend WithEvents E427 As System.Windows.Forms.PictureBox
    Friend WithEvents E428 As System.Windows.Forms.PictureBox
    Friend WithEvents E44C As System.Windows.Forms.PictureBox
    Friend WithEvents E447 As System.Windows.Forms.PictureBox
    Friend WithEvents E448 As System.Windows.Forms.PictureBox
End Class
