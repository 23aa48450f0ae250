Public Class Form18_LM
    Inherits System.Windows.Forms.Form
End Class
