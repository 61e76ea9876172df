Partial Public Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

End Class
