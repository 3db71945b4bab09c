Partial Public Class AKB48scroll2
    Inherits System.Windows.Forms.Form

End Class
