Public Class News
    Inherits System.Windows.Forms.Form
End Class
