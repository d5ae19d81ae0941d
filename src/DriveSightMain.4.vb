Partial Public Class DriveSightMain
    Inherits System.Windows.Forms.Form

End Class
