Partial Public Class configurator
    Inherits System.Windows.Forms.Form

End Class
