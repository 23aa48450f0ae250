Public Class Form16_評価
    Inherits System.Windows.Forms.Form
End Class
