Imports DevComponents.DotNetBar
Imports DevComponents
Imports DevComponents.DotNetBar.Controls
Partial Class helpForm2
    Inherits System.Windows.Forms.Form

End Class
