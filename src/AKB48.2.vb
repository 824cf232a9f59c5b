Partial Public Class AKB48
    Inherits System.Windows.Forms.Form

End Class
