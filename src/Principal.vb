''' <summary>
''' The main screen ("Tela Inicial"), from which the two charts and the figures are opened.
''' </summary>
Public Class Principal

    ''' <summary>
    ''' Opens Graficos2 and hides this screen; Graficos2's Voltar shows it again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Graficos2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens Graficos3 and hides this screen; Graficos3's Voltar shows it again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Graficos3.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens Config over this screen.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Config.Show()
    End Sub

End Class
