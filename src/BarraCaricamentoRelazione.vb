''' <summary>
''' Hooks the base class's Load event to a handler with an empty body.
''' </summary>
Public Class BarraCaricamentoRelazione

    Private Sub BarraCaricamentoRelazione_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
