''' <summary>
''' Asks whether to start a new search on the form named in TextBox1 ("Graficos2" or
''' "Graficos3"), which disabled itself before showing this one.
''' </summary>
Public Class Reiniciar

    ''' <summary>
    ''' Sim: closes the named form and shows its default instance again, which starts afresh. The
    ''' form is disposed rather than closed: it is still disabled, and Mono closes no disabled form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "Graficos2" Then
            Graficos2.Dispose()
            Graficos2.Show()
        ElseIf TextBox1.Text = "Graficos3" Then
            Graficos3.Dispose()
            Graficos3.Show()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Não: the named form is usable again, as it was.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If TextBox1.Text = "Graficos2" Then
            Graficos2.Enabled = True
        ElseIf TextBox1.Text = "Graficos3" Then
            Graficos3.Enabled = True
        End If
        Me.Close()
    End Sub

End Class
