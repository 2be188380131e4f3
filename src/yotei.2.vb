Partial Public Class yotei
    Inherits System.Windows.Forms.Form

End Class
