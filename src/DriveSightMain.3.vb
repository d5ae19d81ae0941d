Partial Public Class DriveSightMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This field is Public, unlike the Friend controls around it, so code outside this assembly
    ''' can reach this dialog through the form.
    ''' </summary>
    Public WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
End Class
