Imports System.Windows.Forms.DataVisualization.Charting
Imports App = Comparativo_VSF_PE_2010_2019

''' <summary>Graficos2, Graficos3, Reiniciar and Voltar, through the program's own forms.</summary>
Public Class ChartTests

    Private Shared ReadOnly UvaArea As String() = {"6412", "6270", "6211", "6202", "6212", "6229", "6389", "7904", "8112", "8178"}

    ''' <summary>
    ''' This searches the whole control tree. Single throws when the name is absent or appears more
    ''' than once, so a renamed or duplicated control fails the test here.
    ''' </summary>
    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' PerformClick raises Click only on a button that can be selected. That is why the form is
    ''' shown before any button is clicked.
    ''' </summary>
    Private Shared Sub Click(form As Form, button As String)
        CType(Find(form, button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' This looks only at the top-level items of MenuStrip1, so the item named must be one of them
    ''' and not a drop-down entry.
    ''' </summary>
    Private Shared Sub ClickMenu(form As Form, item As String)
        CType(Find(form, "MenuStrip1"), MenuStrip).Items.OfType(Of ToolStripMenuItem)().Single(Function(menu) menu.Name = item).PerformClick()
    End Sub

    ''' <summary>Chooses as a user does, then Confirmar and Gerar Gráfico.</summary>
    Private Shared Sub Draw(form As Form, combo1 As String, combo2 As String)
        ' Setting Text picks an entry the way typing into the box does. Button2 (Confirmar) has to
        ' load the figures before Button3 (Gerar Gráfico) can draw them.
        form.Show()
        Find(form, "ComboBox1").Text = combo1
        Find(form, "ComboBox2").Text = combo2
        Click(form, "Button2")
        Click(form, "Button3")
    End Sub

    <Fact>
    Sub Graficos2ChartsACropOverTheYears()
        ' Ui.Run gives each test fresh default instances, so state left by another test doesn't
        ' carry over.
        Ui.Run(
            Sub()
                App.My.Forms.Principal.Show()
                App.My.Forms.Principal.Button1.PerformClick()
                Dim g = App.My.Forms.Graficos2
                Assert.True(g.Visible)
                Assert.False(App.My.Forms.Principal.Visible)

                g.ComboBox1.Text = "UVA"
                g.ComboBox2.Text = "Área destinada à colheita (Hectares)"
                g.Button2.PerformClick()
                Assert.False(g.ComboBox1.Enabled OrElse g.ComboBox2.Enabled)
                Assert.Equal(UvaArea, {g.TextBox1, g.TextBox2, g.TextBox3, g.TextBox4, g.TextBox5, g.TextBox6, g.TextBox7, g.TextBox8, g.TextBox9, g.TextBox10}.Select(Function(box) box.Text))
                Assert.True(g.Button3.Enabled)

                g.Button3.PerformClick()
                Dim series = g.Chart1.Series.Single()
                Assert.Equal(UvaArea.Select(Function(value) CDbl(value)), series.Points.Select(Function(point) point.YValues(0)))
                Assert.Equal(Color.DarkGreen, series.Color)
                ' Expected rates are formatted with the current culture's N2, so the test holds
                ' under any decimal separator. For example, Label4 is (6270 − 6412) / 6412 =
                ' −2.21%, and Label13 is (8178 − 6412) / 6412 = 27.54%.
                Assert.Equal((-2.21D).ToString("N2") & "%", g.Label4.Text)
                Assert.Equal((0.81D).ToString("N2") & "%", g.Label12.Text)
                Assert.Equal((27.54D).ToString("N2") & "%", g.Label13.Text)
                Assert.Equal(Color.DarkGreen, g.Label13.ForeColor)
                ' Each value stands in the box of its own year.
                For Each box In g.GroupBox17.Controls.OfType(Of GroupBox)()
                    Assert.Equal(UvaArea(CInt(box.Text) - 2010) & " he", box.Controls(0).Text)
                Next
                Assert.True(g.ImprimirToolStripMenuItem.Enabled)
                ' After the chart is drawn, Imprimir and Nova Pesquisa are enabled and Gerar
                ' Gráfico is disabled.
                Assert.True(g.Button5.Enabled)
                Assert.False(g.Button3.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub Graficos3ChartsTheFourCropsOfAYear()
        Ui.Run(
            Sub()
                App.My.Forms.Principal.Show()
                App.My.Forms.Principal.Button2.PerformClick()
                Dim g = App.My.Forms.Graficos3
                Assert.True(g.Visible)
                Assert.False(App.My.Forms.Principal.Visible)

                ' Here the measure is chosen before the year, the reverse of the order Graficos2's
                ' test uses.
                g.ComboBox2.Text = "Quantidade produzida (Toneladas)"
                g.ComboBox1.Text = "2010"
                g.Button2.PerformClick()
                Assert.Equal({"188808", "186620", "78570", "25237"}, {g.TextBox2.Text, g.TextBox3.Text, g.TextBox4.Text, g.TextBox5.Text})
                ' The measure and year stay as loaded, so the chart can't label them as another.
                Assert.False(g.ComboBox1.Enabled OrElse g.ComboBox2.Enabled)

                g.Button3.PerformClick()
                Dim series = g.Chart1.Series.Single()
                Assert.Equal({188808.0, 186620.0, 78570.0, 25237.0}, series.Points.Select(Function(point) point.YValues(0)))
                Assert.Equal({"UVA", "MANGA", "GOIABA", "CANA-DE-AÇUCAR"}, series.Points.Select(Function(point) point.AxisLabel))
                Assert.Equal(Color.Blue, series.Color)
                Assert.Equal("Quantidade produzida (Toneladas) - 2010", g.Label3.Text)
                Assert.Equal({"188808 t", "186620 t", "78570 t", "25237 t"}, {g.Label4.Text, g.Label5.Text, g.Label6.Text, g.Label7.Text})
                Assert.True(g.ImprimirToolStripMenuItem.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub AFigureKeptInConfigReachesTheCharts()
        Ui.Run(
            Sub()
                App.My.Forms.Config.Show()
                ' In both charts, TextBox24 is expected to feed UVA's 2011 figure. Graficos2 shows
                ' it as point 1, the second year, and Graficos3, charted for 2011, shows it in
                ' Label4.
                App.My.Forms.Config.TextBox24.Text = "7000"
                App.My.Forms.Config.Button1.PerformClick()
                Draw(App.My.Forms.Graficos2, "UVA", "Área destinada à colheita (Hectares)")
                Assert.Equal(7000.0, App.My.Forms.Graficos2.Chart1.Series(0).Points(1).YValues(0))
                Draw(App.My.Forms.Graficos3, "2011", "Área destinada à colheita (Hectares)")
                Assert.Equal("7000 ha", App.My.Forms.Graficos3.Label4.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Graficos2HasNoRateFromAYearOfZero()
        Ui.Run(
            Sub()
                ' Config's default instance is never shown here; writing its box is enough for the
                ' charts to read the figure.
                App.My.Forms.Config.TextBox24.Text = "0"
                Draw(App.My.Forms.Graficos2, "UVA", "Área destinada à colheita (Hectares)")
                Dim g = App.My.Forms.Graficos2
                ' With 2011 set to 0, Label4 becomes (0 − 6412) / 6412 = −100%. Label5 would
                ' divide by the zero year and shows "-%". Label6 is (6202 − 6211) / 6211 = −0.14%.
                ' Label13 is also expected to be "-%".
                Assert.Equal((-100D).ToString("N2") & "%", g.Label4.Text)
                Assert.Equal("-%", g.Label5.Text)
                Assert.Equal((-0.14D).ToString("N2") & "%", g.Label6.Text)
                Assert.Equal("-%", g.Label13.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ConfirmarWithNothingChosenLoadsNothingAndStaysOpen()
        Ui.Run(
            Sub()
                For Each form As Form In {App.My.Forms.Graficos2, App.My.Forms.Graficos3}
                    form.Show()
                    Click(form, "Button2")
                    Assert.False(Find(form, "Button3").Enabled)
                    Assert.True(Find(form, "Button2").Enabled)
                    ' Graficos2 and Graficos3 both have TextBox2 to TextBox5, so one list of names
                    ' checks both forms.
                    Assert.All({"TextBox2", "TextBox3", "TextBox4", "TextBox5"}, Sub(box) Assert.Equal("", Find(form, box).Text))
                Next
            End Sub)
    End Sub

    <Fact>
    Sub VoltarClosesTheChartAndShowsPrincipal()
        Ui.Run(
            Sub()
                Dim forms = App.My.Forms
                ' The array of forms is built again on each pass of the outer loop. The second way
                ' back therefore gets new default instances, because the first pass disposed the
                ' old ones.
                For Each back In {"Button6", "VoltarToolStripMenuItem"}
                    For Each form As Form In {forms.Graficos2, forms.Graficos3}
                        ' Principal is hidden first, so being visible afterwards shows that Voltar
                        ' itself showed it. IsDisposed shows the chart form was closed, not just
                        ' hidden.
                        forms.Principal.Hide()
                        form.Show()
                        If back = "Button6" Then Click(form, back) Else ClickMenu(form, back)
                        Assert.True(forms.Principal.Visible)
                        Assert.True(form.IsDisposed)
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Sub NovaPesquisaStartsAfreshWithSimAndGoesOnWithNao()
        Ui.Run(
            Sub()
                Dim forms = App.My.Forms
                For Each name In {"Graficos2", "Graficos3"}
                    ' The lambda reads the default instance anew on each call. After Não it must
                    ' return the same form; after Sim it must return a new one.
                    Dim current = Function() If(name = "Graficos2", CType(forms.Graficos2, Form), forms.Graficos3)
                    Dim form = current()
                    Draw(form, If(name = "Graficos2", "UVA", "2010"), "Valor da produção (Mil Reais)")

                    ' Button5 (Nova Pesquisa) is expected to disable the form and pass the form's
                    ' name to Reiniciar through TextBox1.
                    Click(form, "Button5")
                    Assert.False(form.Enabled)
                    Assert.True(forms.Reiniciar.Visible)
                    Assert.Equal(name, forms.Reiniciar.TextBox1.Text)
                    forms.Reiniciar.Button2.PerformClick()
                    Assert.True(form.Enabled)
                    Assert.Same(form, current())
                    Assert.False(Application.OpenForms.OfType(Of App.Reiniciar)().Any())

                    Click(form, "Button5")
                    forms.Reiniciar.Button1.PerformClick()
                    Assert.True(form.IsDisposed)
                    Dim fresh = current()
                    Assert.True(fresh.Visible)
                    Assert.True(fresh.Enabled)
                    ' An empty series list and an enabled Confirmar show that the new instance
                    ' starts with nothing loaded.
                    Assert.Empty(CType(Find(fresh, "Chart1"), Chart).Series)
                    Assert.True(Find(fresh, "Button2").Enabled)
                    Assert.False(Application.OpenForms.OfType(Of App.Reiniciar)().Any())
                Next
            End Sub)
    End Sub

    <Fact>
    Sub ImprimirPreviewsOnePageThatTheChartDrew()
        Ui.Run(
            Sub()
                For Each form As Form In {App.My.Forms.Graficos2, App.My.Forms.Graficos3}
                    Draw(form, If(form Is App.My.Forms.Graficos2, "GOIABA", "2015"), "Valor da produção (Mil Reais)")
                    Dim pages As Printing.PreviewPageInfo() = Nothing
                    ' ShowDialog blocks ClickMenu until the preview closes. This timer ticks on
                    ' the same UI thread inside the modal loop and waits for the dialog to become
                    ' visible.
                    Dim watch As New Timer With {.Interval = 100}
                    AddHandler watch.Tick,
                        Sub()
                            Dim preview = Application.OpenForms.OfType(Of PrintPreviewDialog)().FirstOrDefault()
                            If preview Is Nothing OrElse Not preview.Visible Then Return
                            ' The timer is stopped first, so a later tick can't print or close a
                            ' second time.
                            watch.Stop()
                            ' Printing again through a PreviewPrintController captures the page
                            ' images. Closing the dialog then lets ClickMenu return.
                            Dim controller As New Printing.PreviewPrintController
                            preview.Document.PrintController = controller
                            preview.Document.Print()
                            pages = controller.GetPreviewPageInfo()
                            preview.Close()
                        End Sub
                    watch.Start()
                    ClickMenu(form, "ImprimirToolStripMenuItem")
                    watch.Dispose()

                    ' If the dialog never appeared, pages is still Nothing and this assertion
                    ' fails.
                    Assert.Single(pages)
                    Using page As New Bitmap(pages(0).Image)
                        ' Every fourth pixel in each direction is sampled, looking for exact
                        ' Color.Red left on the page by the chart's drawing.
                        Dim red = From x In Enumerable.Range(0, page.Width \ 4), y In Enumerable.Range(0, page.Height \ 4)
                                  Where page.GetPixel(x * 4, y * 4).ToArgb() = Color.Red.ToArgb()
                        Assert.NotEmpty(red)
                    End Using
                Next
            End Sub)
    End Sub

End Class
