Public Class Form5_事業
    Inherits System.Windows.Forms.Form
End Class
