Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents txtIvuWvgaEvFovhL25 As TextBox
    Public WithEvents txtIvuWvgaEvWdL25 As TextBox
    Public WithEvents txtIvuWvgaEvFovvL16 As TextBox
    Public WithEvents txtIvuWvgaEvWdL8 As TextBox
    Public WithEvents txtIvuWvgaEvFovhL16 As TextBox
    Public WithEvents txtIvuWvgaEvWdL35 As TextBox
    Public WithEvents txtIvuWvgaEvFovvL12 As TextBox
    Public WithEvents txtIvuWvgaEvFovhL12 As TextBox
    Public WithEvents txtIvuWvgaEvFovvL8 As TextBox
    Public WithEvents txtIvuWvgaEvFovhL8 As TextBox
    Public WithEvents txtIvuWvgaEvFovvL4 As TextBox
    Public WithEvents txtIvuWvgaEvFovhL4 As TextBox
    Public WithEvents txtIvuWvgaEvWdL50 As TextBox
    Public WithEvents txtIvuWvgaEvWdL75 As TextBox
End Class
