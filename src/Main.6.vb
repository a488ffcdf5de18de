Imports System.Windows.Forms.VisualStyles
Imports System.Deployment.Application
Imports System.IO.Ports
Imports System.Runtime.CompilerServices


Partial Public Class Main
    Inherits System.Windows.Forms.Form

End Class
