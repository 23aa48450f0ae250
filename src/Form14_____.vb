Public Class Form14_内外評価
    Inherits System.Windows.Forms.Form
End Class
