Partial Public Class WebradioS
    Inherits System.Windows.Forms.Form

End Class
