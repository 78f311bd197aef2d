Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents rtfDs4 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfDa4 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfDs3 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfDa3 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfDs2 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfDa2 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfDs1 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfDa1 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEs5 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEa5 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEs4 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEa4 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEs3 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEa3 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEs2 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEa2 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEs1 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfEa1 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFs5 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFa5 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFs4 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFs3 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFa3 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFs2 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFa2 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFs1 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFa1 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfFa4 As System.Windows.Forms.PictureBox
    Friend WithEvents rtfGs As System.Windows.Forms.PictureBox
    Friend WithEvents rtfGa As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
