Imports App = Comparativo_VSF_PE_2010_2019

''' <summary>Start, Principal and Config, through the program's own forms.</summary>
Public Class ProgramTests

    ''' <summary>
    ''' The subclass exposes the protected OnCreateMainForm and its MainForm result without starting
    ''' the application's run loop.
    ''' </summary>
    Private Class Start
        Inherits App.My.MyApplication

        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub TheStartMakesPrincipalTheMainForm()
        ' The main form must be Principal's default instance itself, not a second Principal.
        Ui.Run(Sub() Assert.Same(App.My.Forms.Principal, New Start().CreateMainForm()))
    End Sub

    <Fact>
    Sub PrincipalOpensConfigOnItsFirstYear()
        Ui.Run(
            Sub()
                App.My.Forms.Principal.Show()
                App.My.Forms.Principal.Button3.PerformClick()
                Dim config = App.My.Forms.Config
                Assert.True(config.Visible)
                Assert.True(App.My.Forms.Principal.Visible)
                Assert.Equal("2010", config.TabControl1.SelectedTab.Text)
                ' 6412 matches UvaArea(0) in ChartTests, the value that Graficos2 loads for UVA's
                ' area in 2010.
                Assert.Equal("6412", config.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ConfigKeepsWithButton1AndDropsWithButton2()
        Ui.Run(
            Sub()
                App.My.Forms.Config.Show()
                App.My.Forms.Config.TextBox1.Text = "7000"
                App.My.Forms.Config.Button1.PerformClick()
                Assert.False(App.My.Forms.Config.Visible)
                Assert.Equal("7000", App.My.Forms.Config.TextBox1.Text)

                App.My.Forms.Config.Show()
                App.My.Forms.Config.TextBox1.Text = "8000"
                ' After Button2 closes the form, reading App.My.Forms.Config gives a new instance.
                ' That instance has the designer's value again, so the typed 8000 is gone.
                App.My.Forms.Config.Button2.PerformClick()
                Assert.Equal("6412", App.My.Forms.Config.TextBox1.Text)
            End Sub)
    End Sub

End Class
