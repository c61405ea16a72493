Partial Class Form_SYAIN
    Inherits System.Windows.Forms.Form


End Class
