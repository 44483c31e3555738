Partial Class Form_main
    Inherits System.Windows.Forms.Form

End Class
