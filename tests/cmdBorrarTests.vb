''' <summary>
''' Tests cmdBorrar's default appearance, its membership in a component container, and its icon swap
''' on hover. Icono tells the icons apart by one pixel's colour, and Raton fires Control's protected
''' mouse handlers through reflection, so no real pointer is needed.
''' </summary>
Public Class cmdBorrarTests

    Private Shared Function Icono(ByVal boton As cmdBorrar) As Integer
        Return CType(boton.Image, Bitmap).GetPixel(12, 12).ToArgb()
    End Function

    Private Shared Sub Raton(ByVal boton As cmdBorrar, ByVal evento As String, ByVal e As EventArgs)
        ' Invoke dispatches virtually, so any override of OnMouseMove or OnMouseLeave in cmdBorrar
        ' is the one that runs.
        GetType(Control).GetMethod(evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(boton, {e})
    End Sub

    <Fact>
    Public Sub ShowsIconZeroInA25PixelBorderedBox()
        Using form As New Form, boton As New cmdBorrar
            form.Controls.Add(boton)
            Assert.Equal(New Size(25, 25), boton.Size)
            Assert.Equal(Color.WhiteSmoke, boton.BackColor)
            Assert.Equal(BorderStyle.FixedSingle, boton.BorderStyle)
            Assert.False(boton.TabStop)
            Assert.Equal(Color.LightGray.ToArgb(), Icono(boton))
        End Using
    End Sub

    <Fact>
    Public Sub JoinsTheContainerAndIsDisposedWithIt()
        Dim components As New System.ComponentModel.Container
        Dim boton As New cmdBorrar(components)
        ' Passing the container makes the button its first component, which is why disposing the
        ' container also disposes the button.
        Assert.Same(boton, components.Components(0))
        components.Dispose()
        Assert.True(boton.IsDisposed)
    End Sub

    <Fact>
    Public Sub HoverShowsIconOneAndLeavingIconZero()
        Using boton As New cmdBorrar
            ' Stored before hovering so that the leave check compares against the normal icon's
            ' pixel.
            Dim normal As Integer = Icono(boton)
            Raton(boton, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
            Assert.Equal(Color.DarkOrange.ToArgb(), Icono(boton))
            Raton(boton, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(normal, Icono(boton))
        End Using
    End Sub
End Class
