Public Class Form6_権能
    Inherits System.Windows.Forms.Form
End Class
