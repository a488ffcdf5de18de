Partial Public Class Main
    Inherits Form

#Region "Form Generated"

#End Region

End Class
