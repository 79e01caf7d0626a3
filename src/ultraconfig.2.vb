Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form

End Class
