Partial Class FRM_main
    Inherits System.Windows.Forms.Form

End Class
