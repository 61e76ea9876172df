Partial Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents lbleyo_chgjobcstwe As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents lbleyo_invredinjobcstrsk As System.Windows.Forms.Label
    Friend WithEvents lbleyo_invredinjobcstbld As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents BindingSource_Cr2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource_Cr1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label111 As System.Windows.Forms.Label
End Class
