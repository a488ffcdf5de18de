Imports System.Math
Imports System.Deployment.Application    'for My.Application.Deployment
Imports System.Security.Principal

Imports Microsoft.VisualBasic.FileIO

Partial Public Class Main
    Inherits System.Windows.Forms.Form

End Class
