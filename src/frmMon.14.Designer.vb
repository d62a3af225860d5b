Partial Class frmMon
    Inherits System.Windows.Forms.Form
#Region "Windows 窗體設計工具產生的程式碼 "
    Friend WithEvents IOPLED190 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED189 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED188 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED187 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED186 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED185 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED184 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED183 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED182 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED181 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED180 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED179 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED178 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED177 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED176 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED175 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED174 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED173 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED172 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED171 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED170 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED169 As System.Windows.Forms.PictureBox
    Friend WithEvents IOPLED168 As System.Windows.Forms.PictureBox
#End Region
End Class
