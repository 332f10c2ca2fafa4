''' <summary>
''' Charts one crop measure for one year across four crops, using values copied from the Config
''' form. Button2 joins the ComboBox2 measure and the ComboBox1 year into a key and copies four
''' matching Config boxes into TextBox2 to TextBox5. Button3 then calls GerarGrafico, which builds
''' the legend, titles, axes and column series from those boxes and the ComboBox2 text. Button3 also
''' writes the same values with units into Label4 to Label7. The buttons unlock in turn: Button2
''' enables Button3, and Button3 enables Button5 and printing. Button5 disables this form and opens
''' Reiniciar, while Button6 and the Voltar menu return to Principal.
''' </summary>
Public Class Graficos3
    ''' <summary>
    ''' Loads the four crop values for the chosen measure and year into TextBox2 to TextBox5, in the
    ''' order UVA, MANGA, GOIABA, CANA-DE-AÇUCAR. When all four are numbers it hands off to Button3,
    ''' so the chart is drawn from values captured here.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Both flags are flipped before the lookup, and the final If either keeps them or reverts
        ' them, so the lookup never leaves both buttons enabled at once.
        Button2.Enabled = False
        Button3.Enabled = True
        ' The key must match one of the 30 literals below exactly, including the " - " separator.
        ' If no branch matches (nothing selected, or typed text), nothing is loaded and the choice
        ' is open again below.
        TextBox1.Text = ComboBox2.Text & " - " & ComboBox1.Text
        If TextBox1.Text = "Área destinada à colheita (Hectares) - 2010" Then
            ' In 2010 the Config boxes run upwards: each crop takes three boxes, one per measure.
            ' Area uses boxes 1, 4, 7 and 10, quantity uses 2, 5, 8 and 11, and value uses 3, 6, 9
            ' and 12.
            TextBox2.Text = Config.TextBox1.Text
            TextBox3.Text = Config.TextBox4.Text
            TextBox4.Text = Config.TextBox7.Text
            TextBox5.Text = Config.TextBox10.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2010" Then
            TextBox2.Text = Config.TextBox2.Text
            TextBox3.Text = Config.TextBox5.Text
            TextBox4.Text = Config.TextBox8.Text
            TextBox5.Text = Config.TextBox11.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2010" Then
            TextBox2.Text = Config.TextBox3.Text
            TextBox3.Text = Config.TextBox6.Text
            TextBox4.Text = Config.TextBox9.Text
            TextBox5.Text = Config.TextBox12.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2011" Then
            ' From 2011 on, each year takes a block of twelve Config boxes, read downwards, whose
            ' top number is b = 12 × (year − 2009). Area reads b, b−3, b−6 and b−9, quantity
            ' starts at b−1, and value starts at b−2. For 2011, b = 24, so area reads 24, 21, 18
            ' and 15, and value reads 22, 19, 16 and 13.
            TextBox2.Text = Config.TextBox24.Text
            TextBox3.Text = Config.TextBox21.Text
            TextBox4.Text = Config.TextBox18.Text
            TextBox5.Text = Config.TextBox15.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2011" Then
            TextBox2.Text = Config.TextBox23.Text
            TextBox3.Text = Config.TextBox20.Text
            TextBox4.Text = Config.TextBox17.Text
            TextBox5.Text = Config.TextBox14.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2011" Then
            TextBox2.Text = Config.TextBox22.Text
            TextBox3.Text = Config.TextBox19.Text
            TextBox4.Text = Config.TextBox16.Text
            TextBox5.Text = Config.TextBox13.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2012" Then
            TextBox2.Text = Config.TextBox36.Text
            TextBox3.Text = Config.TextBox33.Text
            TextBox4.Text = Config.TextBox30.Text
            TextBox5.Text = Config.TextBox27.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2012" Then
            TextBox2.Text = Config.TextBox35.Text
            TextBox3.Text = Config.TextBox32.Text
            TextBox4.Text = Config.TextBox29.Text
            TextBox5.Text = Config.TextBox26.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2012" Then
            TextBox2.Text = Config.TextBox34.Text
            TextBox3.Text = Config.TextBox31.Text
            TextBox4.Text = Config.TextBox28.Text
            TextBox5.Text = Config.TextBox25.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2013" Then
            TextBox2.Text = Config.TextBox48.Text
            TextBox3.Text = Config.TextBox45.Text
            TextBox4.Text = Config.TextBox42.Text
            TextBox5.Text = Config.TextBox39.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2013" Then
            TextBox2.Text = Config.TextBox47.Text
            TextBox3.Text = Config.TextBox44.Text
            TextBox4.Text = Config.TextBox41.Text
            TextBox5.Text = Config.TextBox38.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2013" Then
            TextBox2.Text = Config.TextBox46.Text
            TextBox3.Text = Config.TextBox43.Text
            TextBox4.Text = Config.TextBox40.Text
            TextBox5.Text = Config.TextBox37.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2014" Then
            TextBox2.Text = Config.TextBox60.Text
            TextBox3.Text = Config.TextBox57.Text
            TextBox4.Text = Config.TextBox54.Text
            TextBox5.Text = Config.TextBox51.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2014" Then
            TextBox2.Text = Config.TextBox59.Text
            TextBox3.Text = Config.TextBox56.Text
            TextBox4.Text = Config.TextBox53.Text
            TextBox5.Text = Config.TextBox50.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2014" Then
            TextBox2.Text = Config.TextBox58.Text
            TextBox3.Text = Config.TextBox55.Text
            TextBox4.Text = Config.TextBox52.Text
            TextBox5.Text = Config.TextBox49.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2015" Then
            TextBox2.Text = Config.TextBox72.Text
            TextBox3.Text = Config.TextBox69.Text
            TextBox4.Text = Config.TextBox66.Text
            TextBox5.Text = Config.TextBox63.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2015" Then
            TextBox2.Text = Config.TextBox71.Text
            TextBox3.Text = Config.TextBox68.Text
            TextBox4.Text = Config.TextBox65.Text
            TextBox5.Text = Config.TextBox62.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2015" Then
            TextBox2.Text = Config.TextBox70.Text
            TextBox3.Text = Config.TextBox67.Text
            TextBox4.Text = Config.TextBox64.Text
            TextBox5.Text = Config.TextBox61.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2016" Then
            TextBox2.Text = Config.TextBox84.Text
            TextBox3.Text = Config.TextBox81.Text
            TextBox4.Text = Config.TextBox78.Text
            TextBox5.Text = Config.TextBox75.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2016" Then
            TextBox2.Text = Config.TextBox83.Text
            TextBox3.Text = Config.TextBox80.Text
            TextBox4.Text = Config.TextBox77.Text
            TextBox5.Text = Config.TextBox74.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2016" Then
            TextBox2.Text = Config.TextBox82.Text
            TextBox3.Text = Config.TextBox79.Text
            TextBox4.Text = Config.TextBox76.Text
            TextBox5.Text = Config.TextBox73.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2017" Then
            TextBox2.Text = Config.TextBox96.Text
            TextBox3.Text = Config.TextBox93.Text
            TextBox4.Text = Config.TextBox90.Text
            TextBox5.Text = Config.TextBox87.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2017" Then
            TextBox2.Text = Config.TextBox95.Text
            TextBox3.Text = Config.TextBox92.Text
            TextBox4.Text = Config.TextBox89.Text
            TextBox5.Text = Config.TextBox86.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2017" Then
            TextBox2.Text = Config.TextBox94.Text
            TextBox3.Text = Config.TextBox91.Text
            TextBox4.Text = Config.TextBox88.Text
            TextBox5.Text = Config.TextBox85.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2018" Then
            TextBox2.Text = Config.TextBox108.Text
            TextBox3.Text = Config.TextBox105.Text
            TextBox4.Text = Config.TextBox102.Text
            TextBox5.Text = Config.TextBox99.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2018" Then
            TextBox2.Text = Config.TextBox107.Text
            TextBox3.Text = Config.TextBox104.Text
            TextBox4.Text = Config.TextBox101.Text
            TextBox5.Text = Config.TextBox98.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2018" Then
            TextBox2.Text = Config.TextBox106.Text
            TextBox3.Text = Config.TextBox103.Text
            TextBox4.Text = Config.TextBox100.Text
            TextBox5.Text = Config.TextBox97.Text

        ElseIf TextBox1.Text = "Área destinada à colheita (Hectares) - 2019" Then
            TextBox2.Text = Config.TextBox120.Text
            TextBox3.Text = Config.TextBox117.Text
            TextBox4.Text = Config.TextBox114.Text
            TextBox5.Text = Config.TextBox111.Text
        ElseIf TextBox1.Text = "Quantidade produzida (Toneladas) - 2019" Then
            TextBox2.Text = Config.TextBox119.Text
            TextBox3.Text = Config.TextBox116.Text
            TextBox4.Text = Config.TextBox113.Text
            TextBox5.Text = Config.TextBox110.Text
        ElseIf TextBox1.Text = "Valor da produção (Mil Reais) - 2019" Then
            TextBox2.Text = Config.TextBox118.Text
            TextBox3.Text = Config.TextBox115.Text
            TextBox4.Text = Config.TextBox112.Text
            TextBox5.Text = Config.TextBox109.Text
        End If
        ' The chart needs a number in every box, and takes its titles, colours and units from the
        ' measure and year chosen here, so a choice that loads numbers stays until a new search.
        If {TextBox2, TextBox3, TextBox4, TextBox5}.All(Function(box) IsNumeric(box.Text)) Then
            ComboBox1.Enabled = False
            ComboBox2.Enabled = False
        Else
            Button2.Enabled = True
            Button3.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Each call adds a legend, two titles and a series without clearing the existing ones, so the
    ''' chart is only correct on the first call. Button3 is the only caller and disables itself
    ''' before calling, which keeps this to one call per lock of the combo boxes.
    ''' </summary>
    Private Sub GerarGrafico()

        Dim vLegenda As New DataVisualization.Charting.Legend
        Chart1.Legends.Add(vLegenda)
        ' Legends(0) is the first legend in the collection, which is the one just added only if
        ' the chart started with none.
        Chart1.Legends(0).Title = "Legenda"

        Dim vTitulo As New DataVisualization.Charting.Title
        vTitulo.Font = New Font("Arial", 14, FontStyle.Bold)
        ' The measure picks one colour used for the title, subtitle, Y-axis title, bars and
        ' Label3: DarkGreen for area, Blue for quantity and Red for value. Any other ComboBox2
        ' text leaves the chart's default colours in all of these places.
        If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
            vTitulo.ForeColor = Color.DarkGreen
        ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
            vTitulo.ForeColor = Color.Blue
        ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
            vTitulo.ForeColor = Color.Red
        End If
        vTitulo.Text = ComboBox2.Text
        Chart1.Titles.Add(vTitulo)

        Dim SubTitle As New System.Windows.Forms.DataVisualization.Charting.Title
        SubTitle.Font = New Font("Arial", 10, FontStyle.Bold)
        If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
            SubTitle.ForeColor = Color.DarkGreen
        ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
            SubTitle.ForeColor = Color.Blue
        ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
            SubTitle.ForeColor = Color.Red
        End If
        ' The subtitle carries the year, while the main title above carries the measure.
        SubTitle.Text = ComboBox1.Text
        Chart1.Titles.Add(SubTitle)

        With Chart1.ChartAreas("ChartArea1")
            .AxisX.Title = "CULTURA"
            .AxisX.TitleFont = New System.Drawing.Font("Arial", 7, FontStyle.Bold)
            .AxisX.TitleForeColor = Color.Black
            ' The Y-axis title repeats the measure text, which already names its unit in
            ' parentheses.
            .AxisY.Title = ComboBox2.Text
            .AxisY.TitleFont = New System.Drawing.Font("Arial", 9, FontStyle.Bold)
            If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
                .AxisY.TitleForeColor = Color.DarkGreen
            ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
                .AxisY.TitleForeColor = Color.Blue
            ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
                .AxisY.TitleForeColor = Color.Red
            End If

            ' The Y scale is fixed per measure and does not follow the data, so the bars of
            ' different years share one scale for a given measure.
            If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
                .AxisY.Maximum = 15000
            ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
                .AxisY.Maximum = 575000
            ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
                .AxisY.Maximum = 1300000
            End If

            ' Area gives 15000 / 1500 = 10 steps, and value gives 1300000 / 130000 = 10 steps.
            ' Quantity gives 575000 / 50000 = 11.5, so its top gridline falls short of the
            ' maximum.
            If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
                .AxisY.Interval = 1500
            ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
                .AxisY.Interval = 50000
            ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
                .AxisY.Interval = 130000
            End If
            ' The four points added below take the X positions 1 to 4 because their X values are
            ' strings. A maximum of 5 leaves a gap after the last bar.
            .AxisX.Maximum = 5
            .AxisX.Interval = 1

        End With
        ' A line width of zero hides the vertical gridlines between the crops.
        Chart1.ChartAreas(0).AxisX.MajorGrid.LineWidth = 0
        ' The series is named by the measure text, and the With block below looks it up by that
        ' same text, so the two lines must use identical strings.
        Chart1.Series.Add(ComboBox2.Text)
        With Chart1.Series(ComboBox2.Text)
            .ChartType = DataVisualization.Charting.SeriesChartType.Column
            .BorderWidth = 0
            If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
                .Color = Color.DarkGreen
            ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
                .Color = Color.Blue
            ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
                .Color = Color.Red
            End If
            .LegendText = ComboBox2.Text
            ' The Y values go in as the text of the boxes, which Button2 has already checked with
            ' IsNumeric. The crop order matches the order in which Button2 fills TextBox2 to
            ' TextBox5.
            .Points.AddXY("UVA", TextBox2.Text)
            .Points.AddXY("MANGA", TextBox3.Text)
            .Points.AddXY("GOIABA", TextBox4.Text)
            .Points.AddXY("CANA-DE-AÇUCAR", TextBox5.Text)
        End With
    End Sub

    ''' <summary>
    ''' Only Button2 enables this button, and it locks the choice that it loaded, so the titles,
    ''' colours and units from ComboBox2 agree with the values and with Label3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Printing and Button5 are unlocked only once a chart exists. Button3 is disabled before
        ' drawing, so the chart is not built twice.
        ImprimirToolStripMenuItem.Enabled = True
        Button5.Enabled = True
        Button3.Enabled = False
        GerarGrafico()
        ' Label3's colour follows the same measure-to-colour scheme as the chart. Each value label
        ' shows the box text unchanged, with a unit suffix: ha, t or mil reais.
        If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
            Label3.ForeColor = Color.DarkGreen
            Label4.Text = TextBox2.Text & " ha"
            Label5.Text = TextBox3.Text & " ha"
            Label6.Text = TextBox4.Text & " ha"
            Label7.Text = TextBox5.Text & " ha"
            ' The value labels are set to black in every branch, whatever the measure.
            Label4.ForeColor = Color.Black
            Label5.ForeColor = Color.Black
            Label6.ForeColor = Color.Black
            Label7.ForeColor = Color.Black

        ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
            Label3.ForeColor = Color.Blue
            Label4.Text = TextBox2.Text & " t"
            Label5.Text = TextBox3.Text & " t"
            Label6.Text = TextBox4.Text & " t"
            Label7.Text = TextBox5.Text & " t"
            Label4.ForeColor = Color.Black
            Label5.ForeColor = Color.Black
            Label6.ForeColor = Color.Black
            Label7.ForeColor = Color.Black

        ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
            Label3.ForeColor = Color.Red
            Label4.Text = TextBox2.Text & " mil reais"
            Label5.Text = TextBox3.Text & " mil reais"
            Label6.Text = TextBox4.Text & " mil reais"
            Label7.Text = TextBox5.Text & " mil reais"
            Label4.ForeColor = Color.Black
            Label5.ForeColor = Color.Black
            Label6.ForeColor = Color.Black
            Label7.ForeColor = Color.Black

        End If
        ' Label3 shows the key "measure - year" that Button2 built in TextBox1. Its text still
        ' matches the chart because the combo boxes stay locked after a successful load.
        Label3.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Button6 does the same as the Voltar menu item: it shows Principal and closes this form.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Principal.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' This form stays disabled while Reiniciar is open. The literal form name in Reiniciar's
        ' TextBox1 is the only data passed to it.
        Me.Enabled = False
        Reiniciar.TextBox1.Text = "Graficos3"
        Reiniciar.Show()
    End Sub

    Private Sub VoltarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoltarToolStripMenuItem.Click
        Principal.Show()
        Me.Close()
    End Sub

    Private Sub ImprimirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripMenuItem.Click
        ' The print preview covers only Chart1, not the labels. The menu item is enabled only
        ' after Button3 has drawn the chart.
        Chart1.Printing.PrintPreview()
    End Sub

End Class
