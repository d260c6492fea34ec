Partial Public Class BMIP
    Inherits System.Windows.Forms.Form

End Class
