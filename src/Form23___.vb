Public Class Form23_印刷
    Inherits System.Windows.Forms.Form
End Class
