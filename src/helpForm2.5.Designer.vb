Partial Class helpForm2
    Inherits System.Windows.Forms.Form

End Class
