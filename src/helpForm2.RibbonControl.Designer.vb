Partial Class helpForm2
    Inherits System.Windows.Forms.Form

    Public WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl
End Class
