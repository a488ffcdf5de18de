''' <summary>
''' Asks before the bootloader opens: OK returns DialogResult.OK and Main then shows BootPage,
''' Cancel returns DialogResult.Cancel and nothing changes.
''' </summary>
Public Class SecureBoot

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
End Class
