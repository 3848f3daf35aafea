Option Strict On
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows
Imports System.Windows.Forms

Public Class cmdImprimir

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first so the styling also applies here; the container
        ' then owns and disposes this control.
        MyClass.New()

        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        BackColor = Color.WhiteSmoke
        BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' Image 0 is the resting image; the mouse handlers swap it with image 1.
        Me.Image = ImageList.Images(0)
        Size = New Size(25, 25)
        TabStop = False
        Visible = True

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdImprimir_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        ' Fires on every pointer move, so image 1 is reassigned repeatedly while hovering.
        Me.Image = ImageList.Images(1)

    End Sub

    Private Sub cmdImprimir_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave

        ' Restores image 0 so the hover image does not persist.
        Me.Image = ImageList.Images(0)

    End Sub
End Class
