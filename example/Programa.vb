Imports System.ComponentModel
Imports System.Windows.Forms

Module Programa
    Sub Main()
        Using components As New Container(), f As New Form()
            ' Passing the container registers the control in it, so disposing the container at End
            ' Using also disposes the control.
            f.Controls.Add(New cmdImprimir.cmdImprimir(components))
            Application.Run(f)
        End Using
    End Sub
End Module
