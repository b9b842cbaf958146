Partial Public Class et_main
    Inherits System.Windows.Forms.Form

End Class
