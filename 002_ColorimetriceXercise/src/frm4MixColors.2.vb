Partial Public Class frm4MixColors
    Inherits System.Windows.Forms.Form

End Class
