Public Class Form11_事業組立
    Inherits System.Windows.Forms.Form
End Class
