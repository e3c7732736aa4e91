Partial Public Class polr
    Inherits System.Windows.Forms.Form


End Class
