Public Class Form4_ビジョンミッション
    Inherits System.Windows.Forms.Form
End Class
