Partial Public Class BidOverheadForm
    Inherits System.Windows.Forms.Form

End Class
