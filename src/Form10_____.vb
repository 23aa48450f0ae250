Public Class Form10_内外環境
    Inherits System.Windows.Forms.Form
End Class
