''' <summary>
''' Subscribes an empty handler to the Load event raised by U_Class1.
''' </summary>
Public Class Form1

    Private Sub U_Class1_Load(sender As Object, e As EventArgs) Handles U_Class1.Load

    End Sub
End Class
