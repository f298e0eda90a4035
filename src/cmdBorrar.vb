' A 25-pixel, bordered, non-tab-stop control that shows the first image of its ImageList at rest,
' switches to the second while the mouse moves over it, and reverts when the mouse leaves.
Option Strict On
Option Explicit On
Public Class cmdBorrar

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's own parameterless constructor, so styling happens before
        ' registering with the container.
        MyClass.New()

        'Requerido para admitir el Diseñador de Windows.Forms
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows.Forms requiere esta llamada.
        InitializeComponent()

        Me.BackColor = System.Drawing.Color.WhiteSmoke
        BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The ImageList is filled by InitializeComponent, so this must follow that call.
        Image = ImageList.Images.Item(0)
        Size = New System.Drawing.Size(25, 25)
        TabStop = False
        Visible = True
    End Sub

    Private Sub cmdBorrar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' This fires on every mouse movement, so the hover image is reassigned repeatedly.
        Image = ImageList.Images.Item(1)
    End Sub

    Private Sub cmdBorrar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Image = ImageList.Images.Item(0)
    End Sub
End Class
