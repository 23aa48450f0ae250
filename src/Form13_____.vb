Public Class Form13_事業計画
    Inherits System.Windows.Forms.Form
End Class
