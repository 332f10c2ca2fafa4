''' <summary>
''' Holds the figures of every year, crop and measure that Graficos2 and Graficos3 read through
''' this form's default instance.
''' </summary>
Public Class Config

    ''' <summary>
    ''' Keeps what was typed: the form is only hidden, so the default instance keeps its boxes.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Drops what was typed: the closed form is disposed, and the next read gets a new instance
    ''' with the figures that InitializeComponent sets.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
