Partial Class AWD_Diagram
    Inherits System.Windows.Forms.Form

End Class
