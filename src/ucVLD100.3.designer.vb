Partial Class ucVLD100
    Inherits System.Windows.Forms.UserControl

End Class
