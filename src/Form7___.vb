Public Class Form7_規定
    Inherits System.Windows.Forms.Form
End Class
