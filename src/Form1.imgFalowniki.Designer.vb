Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected WithEvents imgFalowniki As PictureBox
End Class
