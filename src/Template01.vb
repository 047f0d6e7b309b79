''' <summary>
''' Holds the form's handlers; its controls, navigator and layout are built in InitializeComponent.
''' </summary>
Public Class Template01

    Private Sub Template01_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

End Class
