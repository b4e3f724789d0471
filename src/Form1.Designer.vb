Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents E320 As System.Windows.Forms.PictureBox
    Friend WithEvents E31F As System.Windows.Forms.PictureBox
    Friend WithEvents E331 As System.Windows.Forms.PictureBox
    Friend WithEvents E332 As System.Windows.Forms.PictureBox
    Friend WithEvents E333 As System.Windows.Forms.PictureBox
    Friend WithEvents E334 As System.Windows.Forms.PictureBox
    Friend WithEvents E335 As System.Windows.Forms.PictureBox
    Friend WithEvents E330 As System.Windows.Forms.PictureBox
    Friend WithEvents E32F As System.Windows.Forms.PictureBox
    Friend WithEvents E32E As System.Windows.Forms.PictureBox
    Friend WithEvents E336 As System.Windows.Forms.PictureBox
    Friend WithEvents E34D As System.Windows.Forms.PictureBox
    Friend WithEvents E34C As System.Windows.Forms.PictureBox
    Friend WithEvents E347 As System.Windows.Forms.PictureBox
    Friend WithEvents E348 As System.Windows.Forms.PictureBox
    Friend WithEvents E349 As System.Windows.Forms.PictureBox
    Friend WithEvents E34A As System.Windows.Forms.PictureBox
    Friend WithEvents E34B As System.Windows.Forms.PictureBox
    Friend WithEvents E340 As System.Windows.Forms.PictureBox
    Friend WithEvents E341 As System.Windows.Forms.PictureBox
    Friend WithEvents E342 As System.Windows.Forms.PictureBox
    Friend WithEvents E343 As System.Windows.Forms.PictureBox
    Friend WithEvents E344 As System.Windows.Forms.PictureBox
    Friend WithEvents E345 As System.Windows.Forms.PictureBox
    Friend WithEvents E346 As System.Windows.Forms.PictureBox
    Friend WithEvents E33F As System.Windows.Forms.PictureBox
    Friend WithEvents E33E As System.Windows.Forms.PictureBox
    Friend WithEvents E33D As System.Windows.Forms.PictureBox
End Class
