' Stand-in for My.Application.Deployment (ConsoleApplicationBase.Deployment, ClickOnce), which
' Mono's Microsoft.VisualBasic lacks and whose type Mono's System.Deployment doesn't hold, so that
' any method naming it fails to load. It answers as for a program that ClickOnce didn't install:
' it throws, and Main's Load keeps its menu text.
Namespace My

    Partial Friend Class MyApplication

        Public Shadows ReadOnly Property Deployment As Object
            Get
                Throw New InvalidOperationException("The application is not network deployed.")
            End Get
        End Property
    End Class
End Namespace
