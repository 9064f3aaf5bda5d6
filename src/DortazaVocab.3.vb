Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

End Class
