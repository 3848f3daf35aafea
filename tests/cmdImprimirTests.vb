Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class cmdImprimirTests
    ''' <summary>
    ''' Subclass exposes the protected mouse handlers so tests can raise a move or a leave without a
    ''' real mouse or window.
    ''' </summary>
    Private Class Boton
        Inherits cmdImprimir.cmdImprimir
        Public Sub Mover()
            OnMouseMove(New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
        End Sub
        Public Sub Salir()
            OnMouseLeave(EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' Samples the middle of the 25 by 25 image, where the tests expect the normal and highlighted
    ''' images to differ.
    ''' </summary>
    Private Shared Function Pixel(b As Boton) As Color
        Return CType(b.Image, Bitmap).GetPixel(12, 12)
    End Function

    <Fact> Public Sub MuestraLaImagenNormal()
        Dim b As New Boton()
        Assert.Equal(New Size(25, 25), b.Image.Size)
        ' ToArgb is compared because Color.White is a named colour and never equals the unnamed
        ' colour that GetPixel returns.
        Assert.Equal(Color.White.ToArgb(), Pixel(b).ToArgb())
        Assert.Equal(Color.WhiteSmoke, b.BackColor)
        Assert.Equal(BorderStyle.FixedSingle, b.BorderStyle)
        Assert.False(b.TabStop)
    End Sub

    <Fact> Public Sub ResaltaAlMoverElRaton()
        Dim b As New Boton()
        Dim normal = Pixel(b)
        b.Mover()
        Assert.NotEqual(normal, Pixel(b))
    End Sub

    <Fact> Public Sub VuelveALaNormalAlSalir()
        Dim b As New Boton()
        Dim normal = Pixel(b)
        b.Mover()
        b.Salir()
        Assert.Equal(normal, Pixel(b))
    End Sub

    <Fact> Public Sub ElContenedorLoDesecha()
        Dim c As New Container()
        Dim b As New cmdImprimir.cmdImprimir(c)
        ' Components is a non-generic collection, so Cast is needed before Assert.Contains can
        ' search it.
        Assert.Contains(b, c.Components.Cast(Of IComponent)())
        c.Dispose()
        Assert.True(b.IsDisposed)
    End Sub
End Class
