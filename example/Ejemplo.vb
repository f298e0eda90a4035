'Formulario que aloja el botón como lo hace el Diseñador de Windows Forms.
Public Class Ejemplo
    Inherits System.Windows.Forms.Form

    Private components As New System.ComponentModel.Container

    Public Sub New()
        Controls.Add(New cmdBorrar.cmdBorrar(components))
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Ejemplo)
    End Sub
End Class
