Partial Class f_menu
    Inherits System.Windows.Forms.Form

End Class
