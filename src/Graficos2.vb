' Shows one crop's figures for a chosen measure over 2010 to 2019 as a column chart, with the
' yearly and overall percentage change. Button2_Click copies ten yearly values for the chosen crop
' and measure from text boxes on the Config form into TextBox1 to TextBox10, and leaves Button3
' usable only when all ten are numbers. Button3_Click then runs GerarGrafico, GerarCalculo and
' GerarAcumulado in that order. The chart and the yearly rates read the ten boxes, and the
' cumulative rate reads the rate labels that GerarCalculo has just filled, so the text boxes and
' labels carry all state between these steps. The remaining handlers print the chart, open
' Reiniciar or go back to Principal.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class Graficos2

    ''' <summary>
    ''' Loads the series for the crop in ComboBox1 and the measure in ComboBox2. Button3 is enabled
    ''' up front and switched off again at the end if the load did not yield ten numbers.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Button2.Enabled = False
        Button3.Enabled = True

        ' This key must match one of the twelve branches below character for character. Typed or
        ' blank combo text matches none and loads nothing, so the choice is open again below.
        TextBox11.Text = ComboBox1.Text & " - " & ComboBox2.Text

        ' Config keeps each year's figures in a block of twelve boxes: three measures for each of
        ' four crops. For 2010 the block is boxes 1 to 12, ordered UVA, MANGA, GOIABA,
        ' CANA-DE-AÇUCAR, with area, quantity and value inside each crop, so UVA area is box 1.
        ' From 2011 each block runs backwards. The 2011 block is 13 to 24 and ends with UVA area
        ' at 24, and each later year adds 12, giving 36, 48 and so on up to 120.
        If TextBox11.Text = "UVA - Área destinada à colheita (Hectares)" Then
            ' TextBox1 is plotted and computed as 2010 and TextBox10 as 2019, so the Config boxes
            ' must be copied in year order.
            TextBox1.Text = Config.TextBox1.Text
            TextBox2.Text = Config.TextBox24.Text
            TextBox3.Text = Config.TextBox36.Text
            TextBox4.Text = Config.TextBox48.Text
            TextBox5.Text = Config.TextBox60.Text
            TextBox6.Text = Config.TextBox72.Text
            TextBox7.Text = Config.TextBox84.Text
            TextBox8.Text = Config.TextBox96.Text
            TextBox9.Text = Config.TextBox108.Text
            TextBox10.Text = Config.TextBox120.Text
        ElseIf TextBox11.Text = "MANGA - Área destinada à colheita (Hectares)" Then
            TextBox1.Text = Config.TextBox4.Text
            TextBox2.Text = Config.TextBox21.Text
            TextBox3.Text = Config.TextBox33.Text
            TextBox4.Text = Config.TextBox45.Text
            TextBox5.Text = Config.TextBox57.Text
            TextBox6.Text = Config.TextBox69.Text
            TextBox7.Text = Config.TextBox81.Text
            TextBox8.Text = Config.TextBox93.Text
            TextBox9.Text = Config.TextBox105.Text
            TextBox10.Text = Config.TextBox117.Text
        ElseIf TextBox11.Text = "GOIABA - Área destinada à colheita (Hectares)" Then
            TextBox1.Text = Config.TextBox7.Text
            TextBox2.Text = Config.TextBox18.Text
            TextBox3.Text = Config.TextBox30.Text
            TextBox4.Text = Config.TextBox42.Text
            TextBox5.Text = Config.TextBox54.Text
            TextBox6.Text = Config.TextBox66.Text
            TextBox7.Text = Config.TextBox78.Text
            TextBox8.Text = Config.TextBox90.Text
            TextBox9.Text = Config.TextBox102.Text
            TextBox10.Text = Config.TextBox114.Text
        ElseIf TextBox11.Text = "CANA-DE-AÇUCAR - Área destinada à colheita (Hectares)" Then
            TextBox1.Text = Config.TextBox10.Text
            TextBox2.Text = Config.TextBox15.Text
            TextBox3.Text = Config.TextBox27.Text
            TextBox4.Text = Config.TextBox39.Text
            TextBox5.Text = Config.TextBox51.Text
            TextBox6.Text = Config.TextBox63.Text
            TextBox7.Text = Config.TextBox75.Text
            TextBox8.Text = Config.TextBox87.Text
            TextBox9.Text = Config.TextBox99.Text
            TextBox10.Text = Config.TextBox111.Text
        ElseIf TextBox11.Text = "UVA - Quantidade produzida (Toneladas)" Then
            TextBox1.Text = Config.TextBox2.Text
            TextBox2.Text = Config.TextBox23.Text
            TextBox3.Text = Config.TextBox35.Text
            TextBox4.Text = Config.TextBox47.Text
            TextBox5.Text = Config.TextBox59.Text
            TextBox6.Text = Config.TextBox71.Text
            TextBox7.Text = Config.TextBox83.Text
            TextBox8.Text = Config.TextBox95.Text
            TextBox9.Text = Config.TextBox107.Text
            TextBox10.Text = Config.TextBox119.Text
        ElseIf TextBox11.Text = "MANGA - Quantidade produzida (Toneladas)" Then
            TextBox1.Text = Config.TextBox5.Text
            TextBox2.Text = Config.TextBox20.Text
            TextBox3.Text = Config.TextBox32.Text
            TextBox4.Text = Config.TextBox44.Text
            TextBox5.Text = Config.TextBox56.Text
            TextBox6.Text = Config.TextBox68.Text
            TextBox7.Text = Config.TextBox80.Text
            TextBox8.Text = Config.TextBox92.Text
            TextBox9.Text = Config.TextBox104.Text
            TextBox10.Text = Config.TextBox116.Text
        ElseIf TextBox11.Text = "GOIABA - Quantidade produzida (Toneladas)" Then
            TextBox1.Text = Config.TextBox8.Text
            TextBox2.Text = Config.TextBox17.Text
            TextBox3.Text = Config.TextBox29.Text
            TextBox4.Text = Config.TextBox41.Text
            TextBox5.Text = Config.TextBox53.Text
            TextBox6.Text = Config.TextBox65.Text
            TextBox7.Text = Config.TextBox77.Text
            TextBox8.Text = Config.TextBox89.Text
            TextBox9.Text = Config.TextBox101.Text
            TextBox10.Text = Config.TextBox113.Text
        ElseIf TextBox11.Text = "CANA-DE-AÇUCAR - Quantidade produzida (Toneladas)" Then
            TextBox1.Text = Config.TextBox11.Text
            TextBox2.Text = Config.TextBox14.Text
            TextBox3.Text = Config.TextBox26.Text
            TextBox4.Text = Config.TextBox38.Text
            TextBox5.Text = Config.TextBox50.Text
            TextBox6.Text = Config.TextBox62.Text
            TextBox7.Text = Config.TextBox74.Text
            TextBox8.Text = Config.TextBox86.Text
            TextBox9.Text = Config.TextBox98.Text
            TextBox10.Text = Config.TextBox110.Text
        ElseIf TextBox11.Text = "UVA - Valor da produção (Mil Reais)" Then
            TextBox1.Text = Config.TextBox3.Text
            TextBox2.Text = Config.TextBox22.Text
            TextBox3.Text = Config.TextBox34.Text
            TextBox4.Text = Config.TextBox46.Text
            TextBox5.Text = Config.TextBox58.Text
            TextBox6.Text = Config.TextBox70.Text
            TextBox7.Text = Config.TextBox82.Text
            TextBox8.Text = Config.TextBox94.Text
            TextBox9.Text = Config.TextBox106.Text
            TextBox10.Text = Config.TextBox118.Text
        ElseIf TextBox11.Text = "MANGA - Valor da produção (Mil Reais)" Then
            TextBox1.Text = Config.TextBox6.Text
            TextBox2.Text = Config.TextBox19.Text
            TextBox3.Text = Config.TextBox31.Text
            TextBox4.Text = Config.TextBox43.Text
            TextBox5.Text = Config.TextBox55.Text
            TextBox6.Text = Config.TextBox67.Text
            TextBox7.Text = Config.TextBox79.Text
            TextBox8.Text = Config.TextBox91.Text
            TextBox9.Text = Config.TextBox103.Text
            TextBox10.Text = Config.TextBox115.Text
        ElseIf TextBox11.Text = "GOIABA - Valor da produção (Mil Reais)" Then
            TextBox1.Text = Config.TextBox9.Text
            TextBox2.Text = Config.TextBox16.Text
            TextBox3.Text = Config.TextBox28.Text
            TextBox4.Text = Config.TextBox40.Text
            TextBox5.Text = Config.TextBox52.Text
            TextBox6.Text = Config.TextBox64.Text
            TextBox7.Text = Config.TextBox76.Text
            TextBox8.Text = Config.TextBox88.Text
            TextBox9.Text = Config.TextBox100.Text
            TextBox10.Text = Config.TextBox112.Text
        ElseIf TextBox11.Text = "CANA-DE-AÇUCAR - Valor da produção (Mil Reais)" Then
            ' CANA-DE-AÇUCAR value closes the 2010 block at 12 and opens each later block, at 13
            ' for 2011 and 25 for 2012.
            TextBox1.Text = Config.TextBox12.Text
            TextBox2.Text = Config.TextBox13.Text
            TextBox3.Text = Config.TextBox25.Text
            TextBox4.Text = Config.TextBox37.Text
            TextBox5.Text = Config.TextBox49.Text
            TextBox6.Text = Config.TextBox61.Text
            TextBox7.Text = Config.TextBox73.Text
            TextBox8.Text = Config.TextBox85.Text
            TextBox9.Text = Config.TextBox97.Text
            TextBox10.Text = Config.TextBox109.Text
        End If
        ' Gerar Gráfico needs a number in every box, and labels the chart from the crop and
        ' measure chosen here, so a choice that loads numbers stays until a new search.
        If {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}.All(Function(box) IsNumeric(box.Text)) Then
            ComboBox1.Enabled = False
            ComboBox2.Enabled = False
        Else
            ' A failed load hands the choice back: the search button returns, Gerar Gráfico stays
            ' off, and the combo boxes were never locked.
            Button2.Enabled = True
            Button3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the chart from the ten boxes and the current combo text. Each call adds a new legend,
    ''' two titles and a series named after the measure to Chart1, and removes none of the earlier
    ''' ones.
    ''' </summary>
    Private Sub GerarGrafico()

        Dim Legenda As New Legend
        Chart1.Legends.Add(Legenda)
        ' Only the first legend in the collection gets the title, which is the one just added when
        ' the chart started with no legends.
        Chart1.Legends.Item(0).Title = "Legenda"

        Dim Titulo1 As New Title
        Titulo1.Font = New Font("Arial", 14, FontStyle.Bold)
        ' Colours key on the measure throughout this form: dark green for area, blue for quantity,
        ' red for value. Text that matches none of the three leaves the colour at its default.
        If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
            Titulo1.ForeColor = Color.DarkGreen
        ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
            Titulo1.ForeColor = Color.Blue
        ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
            Titulo1.ForeColor = Color.Red
        End If
        ' The larger title shows the crop and the smaller one below it shows the measure.
        Titulo1.Text = ComboBox1.Text
        Chart1.Titles.Add(Titulo1)


        Dim Titulo2 As New Title
        Titulo2.Font = New Font("Arial", 10, FontStyle.Bold)
        If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
            Titulo2.ForeColor = Color.DarkGreen
        ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
            Titulo2.ForeColor = Color.Blue
        ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
            Titulo2.ForeColor = Color.Red
        End If
        Titulo2.Text = ComboBox2.Text
        Chart1.Titles.Add(Titulo2)


        ' The chart area is looked up by the name ChartArea1, so the designer's area must keep
        ' that name.
        With Chart1.ChartAreas.Item("ChartArea1")
            .AxisX.Title = "ANO"
            .AxisX.TitleFont = New Font("Arial", 7, FontStyle.Bold)
            .AxisX.TitleForeColor = System.Drawing.Color.Black
            .AxisY.Title = ComboBox2.Text
            .AxisY.TitleFont = New Font("Arial", 11, FontStyle.Bold)
            If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
                .AxisY.TitleForeColor = System.Drawing.Color.DarkGreen
            ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
                .AxisY.TitleForeColor = System.Drawing.Color.Blue
            ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
                .AxisY.TitleForeColor = System.Drawing.Color.Red
            End If

            ' The Y scale is fixed per measure, not fitted to the data, so two crops with the same
            ' measure are drawn on the same scale. The interval splits each maximum into steps:
            ' 15000 / 1500 gives 10, 1300000 / 130000 gives 10, and 575000 / 50000 gives 11.5, so
            ' the quantity axis tops out half a step above its last gridline at 550000.
            If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
                .AxisY.Maximum = 15000
            ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
                .AxisY.Maximum = 575000
            ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
                .AxisY.Maximum = 1300000
            End If

            If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
                .AxisY.Interval = 1500
            ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
                .AxisY.Interval = 50000
            ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
                .AxisY.Interval = 130000
            End If

            ' The years are text, so the ten points take positions 1 to 10. A maximum of 11 keeps
            ' the last column inside the axis, and an interval of 1 gives every year its own
            ' label.
            .AxisX.Maximum = 11
            .AxisX.Interval = 1

        End With

        ' A line width of 0 hides the vertical grid lines, leaving only the horizontal ones set by
        ' the Y interval.
        Chart1.ChartAreas(0).AxisX.MajorGrid.LineWidth = 0

        ' The series name is the measure text, and the With block below looks the series up by
        ' that same text.
        Chart1.Series.Add(ComboBox2.Text)

        With Chart1.Series(ComboBox2.Text)
            .ChartType = SeriesChartType.Column
            .BorderWidth = 0
            If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
                .Color = System.Drawing.Color.DarkGreen
            ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
                .Color = System.Drawing.Color.Blue
            ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
                .Color = System.Drawing.Color.Red
            End If
            .LegendText = ComboBox2.Text
            ' The X values are fixed year labels, and TextBox1 to TextBox10 supply the column
            ' heights in order, as text.
            .Points.AddXY("2010", TextBox1.Text)
            .Points.AddXY("2011", TextBox2.Text)
            .Points.AddXY("2012", TextBox3.Text)
            .Points.AddXY("2013", TextBox4.Text)
            .Points.AddXY("2014", TextBox5.Text)
            .Points.AddXY("2015", TextBox6.Text)
            .Points.AddXY("2016", TextBox7.Text)
            .Points.AddXY("2017", TextBox8.Text)
            .Points.AddXY("2018", TextBox9.Text)
            .Points.AddXY("2019", TextBox10.Text)
        End With
    End Sub

    ''' <summary>
    ''' Turns the ten yearly values into nine year-on-year percentage changes: 2010 to 2011 in
    ''' Label4, through 2018 to 2019 in Label12. Each step writes the difference to TextBox12, the
    ''' ratio to TextBox13 and the formatted percentage to TextBox14, overwriting the step before.
    ''' After the call those boxes therefore hold only the 2018 to 2019 step.
    ''' </summary>
    Private Sub GerarCalculo()

        Dim A1, A2, A3, A4, A5, A6, A7, A8, A9, A10 As Decimal
        Dim CEN As Decimal
        Dim TOT As Decimal

        ' Implicit text-to-Decimal conversion uses the current culture. Button2 enables Button3 only
        ' when every box holds a number.
        A1 = TextBox1.Text
        A2 = TextBox2.Text
        A3 = TextBox3.Text
        A4 = TextBox4.Text
        A5 = TextBox5.Text
        A6 = TextBox6.Text
        A7 = TextBox7.Text
        A8 = TextBox8.Text
        A9 = TextBox9.Text
        A10 = TextBox10.Text
        CEN = 100

        ' Example: 2010 = 200 and 2011 = 250 give a difference of 50, a ratio of 0.25 and 25,
        ' shown as 25.00 with the current culture's decimal separator. Going from 250 back down to
        ' 200 gives -50, -0.2 and -20.00.
        TOT = A2 - A1
        TextBox12.Text = TOT
        ' A year with value 0 has no rate of change to the next one: its label shows "-".
        TOT = If(A1 = 0, 0, TOT / A1)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        ' N2 rounds to two decimals and adds group separators, so a change of 1234.567 shows as
        ' 1,234.57 in an English culture. The label keeps this rounded text, not the exact rate.
        TextBox14.Text = Format(TOT, "N2")
        Label4.Text = If(A1 = 0, "-", TextBox14.Text)

        ' Each later block repeats the step with the next pair of years, always dividing by the
        ' earlier year of the pair.
        TOT = A3 - A2
        TextBox12.Text = TOT
        TOT = If(A2 = 0, 0, TOT / A2)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        TextBox14.Text = Format(TOT, "N2")
        Label5.Text = If(A2 = 0, "-", TextBox14.Text)

        TOT = A4 - A3
        TextBox12.Text = TOT
        TOT = If(A3 = 0, 0, TOT / A3)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        TextBox14.Text = Format(TOT, "N2")
        Label6.Text = If(A3 = 0, "-", TextBox14.Text)

        TOT = A5 - A4
        TextBox12.Text = TOT
        TOT = If(A4 = 0, 0, TOT / A4)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        TextBox14.Text = Format(TOT, "N2")
        Label7.Text = If(A4 = 0, "-", TextBox14.Text)

        TOT = A6 - A5
        TextBox12.Text = TOT
        TOT = If(A5 = 0, 0, TOT / A5)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        TextBox14.Text = Format(TOT, "N2")
        Label8.Text = If(A5 = 0, "-", TextBox14.Text)

        TOT = A7 - A6
        TextBox12.Text = TOT
        TOT = If(A6 = 0, 0, TOT / A6)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        TextBox14.Text = Format(TOT, "N2")
        Label9.Text = If(A6 = 0, "-", TextBox14.Text)

        TOT = A8 - A7
        TextBox12.Text = TOT
        TOT = If(A7 = 0, 0, TOT / A7)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        TextBox14.Text = Format(TOT, "N2")
        Label10.Text = If(A7 = 0, "-", TextBox14.Text)

        TOT = A9 - A8
        TextBox12.Text = TOT
        TOT = If(A8 = 0, 0, TOT / A8)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        TextBox14.Text = Format(TOT, "N2")
        Label11.Text = If(A8 = 0, "-", TextBox14.Text)

        TOT = A10 - A9
        TextBox12.Text = TOT
        TOT = If(A9 = 0, 0, TOT / A9)
        TextBox13.Text = TOT
        TOT = TOT * CEN
        TextBox14.Text = Format(TOT, "N2")
        Label12.Text = If(A9 = 0, "-", TextBox14.Text)

    End Sub

    ''' <summary>
    ''' Compounds the nine yearly rates in Label4 to Label12 into one change over the whole period
    ''' and shows it in TextBox15 and Label13. It must run after GerarCalculo and before
    ''' Button3_Click appends the percent sign, because the labels are parsed as plain numbers.
    ''' </summary>
    Private Sub GerarAcumulado()
        Dim A1, A2, A3, A4, A5, A6, A7, A8, A9 As Decimal
        Dim A1C, A2C, A3C, A4C, A5C, A6C, A7C, A8C, A9C As Decimal
        Dim B1, CEN As Decimal
        Dim T1A, T2A, T3A, T4A, T5A, T6A, T7A, T8A, T9A As Decimal
        Dim TOT As Decimal

        ' A rate that GerarCalculo could not work out leaves none to compound.
        If {Label4, Label5, Label6, Label7, Label8, Label9, Label10, Label11, Label12}.Any(Function(label) label.Text = "-") Then
            ' Label13 gets "-" as well, and Button3_Click still appends "%" to it, showing "-%".
            Label13.Text = "-"
            Return
        End If

        ' These are the rounded two-decimal texts, so the result carries that rounding with it.
        A1 = Label4.Text
        A2 = Label5.Text
        A3 = Label6.Text
        A4 = Label7.Text
        A5 = Label8.Text
        A6 = Label9.Text
        A7 = Label10.Text
        A8 = Label11.Text
        A9 = Label12.Text

        CEN = 100
        B1 = 1

        ' Dividing by 100 and then adding 1 turns a rate into a growth factor: 25.00 becomes 1.25
        ' and -20.00 becomes 0.8.
        A1C = A1 / CEN
        A2C = A2 / CEN
        A3C = A3 / CEN
        A4C = A4 / CEN
        A5C = A5 / CEN
        A6C = A6 / CEN
        A7C = A7 / CEN
        A8C = A8 / CEN
        A9C = A9 / CEN

        T1A = A1C + B1
        T2A = A2C + B1
        T3A = A3C + B1
        T4A = A4C + B1
        T5A = A5C + B1
        T6A = A6C + B1
        T7A = A7C + B1
        T8A = A8C + B1
        T9A = A9C + B1

        ' The product of the yearly ratios telescopes to the 2019 value over the 2010 value. Apart
        ' from the rounding of each rate, this equals the change from the first year to the last.
        ' Example: +25% then -20% gives 1.25 × 0.8 = 1, a total change of 0.00%, even though the
        ' two rates add up to +5%.
        TOT = T1A * T2A * T3A * T4A * T5A * T6A * T7A * T8A * T9A

        ' Subtracting 1 and multiplying by 100 turns the factor back into a percentage with two
        ' decimals.
        TextBox15.Text = Format((TOT - B1) * CEN, "N2")
        Label13.Text = TextBox15.Text

    End Sub

    ''' <summary>
    ''' Produces the chart and the percentages for the loaded values, then styles the labels. The
    ''' three calculations run before any "%" is appended, because GerarAcumulado parses Label4 to
    ''' Label12 as numbers and the suffix would stop that parse.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Printing and Button5 become available once a chart exists. Button3 switches itself off,
        ' so the chart is built once per loaded choice.
        ImprimirToolStripMenuItem.Enabled = True
        Button5.Enabled = True
        Button3.Enabled = False
        GerarGrafico()
        GerarCalculo()
        GerarAcumulado()

        If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
            Label4.ForeColor = System.Drawing.Color.DarkGreen
            Label5.ForeColor = System.Drawing.Color.DarkGreen
            Label6.ForeColor = System.Drawing.Color.DarkGreen
            Label7.ForeColor = System.Drawing.Color.DarkGreen
            Label8.ForeColor = System.Drawing.Color.DarkGreen
            Label9.ForeColor = System.Drawing.Color.DarkGreen
            Label10.ForeColor = System.Drawing.Color.DarkGreen
            Label11.ForeColor = System.Drawing.Color.DarkGreen
            Label12.ForeColor = System.Drawing.Color.DarkGreen
            Label13.ForeColor = System.Drawing.Color.DarkGreen
        ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
            Label4.ForeColor = System.Drawing.Color.Blue
            Label5.ForeColor = System.Drawing.Color.Blue
            Label6.ForeColor = System.Drawing.Color.Blue
            Label7.ForeColor = System.Drawing.Color.Blue
            Label8.ForeColor = System.Drawing.Color.Blue
            Label9.ForeColor = System.Drawing.Color.Blue
            Label10.ForeColor = System.Drawing.Color.Blue
            Label11.ForeColor = System.Drawing.Color.Blue
            Label12.ForeColor = System.Drawing.Color.Blue
            Label13.ForeColor = System.Drawing.Color.Blue
        ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
            Label4.ForeColor = System.Drawing.Color.Red
            Label5.ForeColor = System.Drawing.Color.Red
            Label6.ForeColor = System.Drawing.Color.Red
            Label7.ForeColor = System.Drawing.Color.Red
            Label8.ForeColor = System.Drawing.Color.Red
            Label9.ForeColor = System.Drawing.Color.Red
            Label10.ForeColor = System.Drawing.Color.Red
            Label11.ForeColor = System.Drawing.Color.Red
            Label12.ForeColor = System.Drawing.Color.Red
            Label13.ForeColor = System.Drawing.Color.Red
        End If
        ' A label holding "-" for a year without a rate becomes "-%".
        Label4.Text = Label4.Text & "%"
        Label5.Text = Label5.Text & "%"
        Label6.Text = Label6.Text & "%"
        Label7.Text = Label7.Text & "%"
        Label8.Text = Label8.Text & "%"
        Label9.Text = Label9.Text & "%"
        Label10.Text = Label10.Text & "%"
        Label11.Text = Label11.Text & "%"
        Label12.Text = Label12.Text & "%"
        Label13.Text = Label13.Text & "%"

        ' The value labels are numbered in reverse: Label26 shows 2010 and Label17 shows 2019,
        ' each followed by the unit of the chosen measure. Text that matches no measure leaves
        ' these labels unchanged.
        If ComboBox2.Text = "Área destinada à colheita (Hectares)" Then
            Label26.Text = TextBox1.Text & " he"
            Label25.Text = TextBox2.Text & " he"
            Label24.Text = TextBox3.Text & " he"
            Label23.Text = TextBox4.Text & " he"
            Label22.Text = TextBox5.Text & " he"
            Label21.Text = TextBox6.Text & " he"
            Label20.Text = TextBox7.Text & " he"
            Label19.Text = TextBox8.Text & " he"
            Label18.Text = TextBox9.Text & " he"
            Label17.Text = TextBox10.Text & " he"
        ElseIf ComboBox2.Text = "Quantidade produzida (Toneladas)" Then
            Label26.Text = TextBox1.Text & " t"
            Label25.Text = TextBox2.Text & " t"
            Label24.Text = TextBox3.Text & " t"
            Label23.Text = TextBox4.Text & " t"
            Label22.Text = TextBox5.Text & " t"
            Label21.Text = TextBox6.Text & " t"
            Label20.Text = TextBox7.Text & " t"
            Label19.Text = TextBox8.Text & " t"
            Label18.Text = TextBox9.Text & " t"
            Label17.Text = TextBox10.Text & " t"
        ElseIf ComboBox2.Text = "Valor da produção (Mil Reais)" Then
            Label26.Text = TextBox1.Text & " mil reais"
            Label25.Text = TextBox2.Text & " mil reais"
            Label24.Text = TextBox3.Text & " mil reais"
            Label23.Text = TextBox4.Text & " mil reais"
            Label22.Text = TextBox5.Text & " mil reais"
            Label21.Text = TextBox6.Text & " mil reais"
            Label20.Text = TextBox7.Text & " mil reais"
            Label19.Text = TextBox8.Text & " mil reais"
            Label18.Text = TextBox9.Text & " mil reais"
            Label17.Text = TextBox10.Text & " mil reais"
        End If
    End Sub

    ''' <summary>
    ''' Goes back by showing Principal and then closing this form.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        'Retornar Tela Inicial
        Principal.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disables this whole form and shows Reiniciar. This form's class name is written into
    ''' Reiniciar's TextBox1 before the form is shown, so the name is already there when it appears.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Enabled = False
        Reiniciar.TextBox1.Text = "Graficos2"
        Reiniciar.Show()
    End Sub

    ''' <summary>
    ''' Opens a print preview of Chart1 alone; the labels and text boxes are not part of it.
    ''' </summary>
    Private Sub ImprimirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimirToolStripMenuItem.Click
        Me.Chart1.Printing.PrintPreview()
    End Sub

    ''' <summary>
    ''' Menu counterpart of Button6, doing the same two steps.
    ''' </summary>
    Private Sub VoltarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VoltarToolStripMenuItem.Click
        'Retornar Tela Inicial
        Principal.Show()
        Me.Close()
    End Sub

End Class
