<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Config
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Config))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(484, 582)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(476, 553)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "2010"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox12)
        Me.GroupBox4.Controls.Add(Me.TextBox11)
        Me.GroupBox4.Controls.Add(Me.TextBox10)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(256, 90)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(202, 22)
        Me.TextBox12.TabIndex = 8
        Me.TextBox12.Text = "1308"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(256, 53)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(202, 22)
        Me.TextBox11.TabIndex = 7
        Me.TextBox11.Text = "25237"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(256, 15)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(202, 22)
        Me.TextBox10.TabIndex = 6
        Me.TextBox10.Text = "684"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Valor da produção (Mil Reais):"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(234, 17)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Quantidade produzida (Toneladas):"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(244, 17)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GOIABA"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(256, 90)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(202, 22)
        Me.TextBox9.TabIndex = 11
        Me.TextBox9.Text = "54905"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(256, 53)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(202, 22)
        Me.TextBox8.TabIndex = 10
        Me.TextBox8.Text = "78570"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(256, 15)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(202, 22)
        Me.TextBox7.TabIndex = 9
        Me.TextBox7.Text = "2891"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 93)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 17)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Valor da produção (Mil Reais):"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(234, 17)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Quantidade produzida (Toneladas):"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(244, 17)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "MANGA"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(256, 90)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(202, 22)
        Me.TextBox6.TabIndex = 8
        Me.TextBox6.Text = "137896"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(256, 53)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(202, 22)
        Me.TextBox5.TabIndex = 7
        Me.TextBox5.Text = "186620"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(256, 15)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(202, 22)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.Text = "10247"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 17)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Valor da produção (Mil Reais):"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(234, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Quantidade produzida (Toneladas):"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(244, 17)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "UVA"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(256, 90)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(202, 22)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.Text = "522358"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(256, 53)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(202, 22)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "188808"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(256, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(202, 22)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "6412"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Valor da produção (Mil Reais):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(234, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Quantidade produzida (Toneladas):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(244, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(476, 553)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2011"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox13)
        Me.GroupBox5.Controls.Add(Me.TextBox14)
        Me.GroupBox5.Controls.Add(Me.TextBox15)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(256, 90)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(202, 22)
        Me.TextBox13.TabIndex = 8
        Me.TextBox13.Text = "1311"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(256, 53)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(202, 22)
        Me.TextBox14.TabIndex = 7
        Me.TextBox14.Text = "24355"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(256, 15)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(202, 22)
        Me.TextBox15.TabIndex = 6
        Me.TextBox15.Text = "614"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 93)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 17)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Valor da produção (Mil Reais):"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(234, 17)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Quantidade produzida (Toneladas):"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(244, 17)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox16)
        Me.GroupBox6.Controls.Add(Me.TextBox17)
        Me.GroupBox6.Controls.Add(Me.TextBox18)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GOIABA"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(256, 90)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(202, 22)
        Me.TextBox16.TabIndex = 11
        Me.TextBox16.Text = "77432"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(256, 53)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(202, 22)
        Me.TextBox17.TabIndex = 10
        Me.TextBox17.Text = "95230"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(256, 15)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(202, 22)
        Me.TextBox18.TabIndex = 9
        Me.TextBox18.Text = "3156"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 93)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(200, 17)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Valor da produção (Mil Reais):"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(234, 17)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Quantidade produzida (Toneladas):"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(244, 17)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox19)
        Me.GroupBox7.Controls.Add(Me.TextBox20)
        Me.GroupBox7.Controls.Add(Me.TextBox21)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "MANGA"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(256, 90)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(202, 22)
        Me.TextBox19.TabIndex = 8
        Me.TextBox19.Text = "134204"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(256, 53)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(202, 22)
        Me.TextBox20.TabIndex = 7
        Me.TextBox20.Text = "207683"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(256, 15)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(202, 22)
        Me.TextBox21.TabIndex = 6
        Me.TextBox21.Text = "10411"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 93)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 17)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Valor da produção (Mil Reais):"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(234, 17)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Quantidade produzida (Toneladas):"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(244, 17)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox22)
        Me.GroupBox8.Controls.Add(Me.TextBox23)
        Me.GroupBox8.Controls.Add(Me.TextBox24)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "UVA"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(256, 90)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(202, 22)
        Me.TextBox22.TabIndex = 5
        Me.TextBox22.Text = "439861"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(256, 53)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(202, 22)
        Me.TextBox23.TabIndex = 4
        Me.TextBox23.Text = "202300"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(256, 15)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(202, 22)
        Me.TextBox24.TabIndex = 3
        Me.TextBox24.Text = "6270"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 93)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(200, 17)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Valor da produção (Mil Reais):"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(234, 17)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Quantidade produzida (Toneladas):"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(244, 17)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(476, 553)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "2012"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox25)
        Me.GroupBox9.Controls.Add(Me.TextBox26)
        Me.GroupBox9.Controls.Add(Me.TextBox27)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(256, 90)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(202, 22)
        Me.TextBox25.TabIndex = 8
        Me.TextBox25.Text = "485"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(256, 53)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(202, 22)
        Me.TextBox26.TabIndex = 7
        Me.TextBox26.Text = "3090"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(256, 15)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(202, 22)
        Me.TextBox27.TabIndex = 6
        Me.TextBox27.Text = "172"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 93)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(200, 17)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Valor da produção (Mil Reais):"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(234, 17)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Quantidade produzida (Toneladas):"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(244, 17)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox28)
        Me.GroupBox10.Controls.Add(Me.TextBox29)
        Me.GroupBox10.Controls.Add(Me.TextBox30)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox10.TabIndex = 6
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "GOIABA"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(256, 90)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(202, 22)
        Me.TextBox28.TabIndex = 11
        Me.TextBox28.Text = "111935"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(256, 53)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(202, 22)
        Me.TextBox29.TabIndex = 10
        Me.TextBox29.Text = "97344"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(256, 15)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(202, 22)
        Me.TextBox30.TabIndex = 9
        Me.TextBox30.Text = "3020"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 93)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(200, 17)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Valor da produção (Mil Reais):"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 56)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(234, 17)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Quantidade produzida (Toneladas):"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(244, 17)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox31)
        Me.GroupBox11.Controls.Add(Me.TextBox32)
        Me.GroupBox11.Controls.Add(Me.TextBox33)
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "MANGA"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(256, 90)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(202, 22)
        Me.TextBox31.TabIndex = 8
        Me.TextBox31.Text = "166211"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(256, 53)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(202, 22)
        Me.TextBox32.TabIndex = 7
        Me.TextBox32.Text = "221447"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(256, 15)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(202, 22)
        Me.TextBox33.TabIndex = 6
        Me.TextBox33.Text = "10359"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 93)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(200, 17)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "Valor da produção (Mil Reais):"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(234, 17)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "Quantidade produzida (Toneladas):"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(244, 17)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox34)
        Me.GroupBox12.Controls.Add(Me.TextBox35)
        Me.GroupBox12.Controls.Add(Me.TextBox36)
        Me.GroupBox12.Controls.Add(Me.Label34)
        Me.GroupBox12.Controls.Add(Me.Label35)
        Me.GroupBox12.Controls.Add(Me.Label36)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "UVA"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(256, 90)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(202, 22)
        Me.TextBox34.TabIndex = 5
        Me.TextBox34.Text = "491440"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(256, 53)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(202, 22)
        Me.TextBox35.TabIndex = 4
        Me.TextBox35.Text = "214170"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(256, 15)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(202, 22)
        Me.TextBox36.TabIndex = 3
        Me.TextBox36.Text = "6211"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(200, 17)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Valor da produção (Mil Reais):"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(234, 17)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Quantidade produzida (Toneladas):"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(244, 17)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(476, 553)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "2013"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox37)
        Me.GroupBox13.Controls.Add(Me.TextBox38)
        Me.GroupBox13.Controls.Add(Me.TextBox39)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Controls.Add(Me.Label38)
        Me.GroupBox13.Controls.Add(Me.Label39)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox13.TabIndex = 5
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(256, 90)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(202, 22)
        Me.TextBox37.TabIndex = 8
        Me.TextBox37.Text = "726"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(256, 53)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(202, 22)
        Me.TextBox38.TabIndex = 7
        Me.TextBox38.Text = "4935"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(256, 15)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(202, 22)
        Me.TextBox39.TabIndex = 6
        Me.TextBox39.Text = "152"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 93)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(200, 17)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "Valor da produção (Mil Reais):"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 56)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(234, 17)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Quantidade produzida (Toneladas):"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(244, 17)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox40)
        Me.GroupBox14.Controls.Add(Me.TextBox41)
        Me.GroupBox14.Controls.Add(Me.TextBox42)
        Me.GroupBox14.Controls.Add(Me.Label40)
        Me.GroupBox14.Controls.Add(Me.Label41)
        Me.GroupBox14.Controls.Add(Me.Label42)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox14.TabIndex = 6
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "GOIABA"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(256, 90)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(202, 22)
        Me.TextBox40.TabIndex = 11
        Me.TextBox40.Text = "158320"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(256, 53)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(202, 22)
        Me.TextBox41.TabIndex = 10
        Me.TextBox41.Text = "99086"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(256, 15)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(202, 22)
        Me.TextBox42.TabIndex = 9
        Me.TextBox42.Text = "2863"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 93)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(200, 17)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Valor da produção (Mil Reais):"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 56)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(234, 17)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "Quantidade produzida (Toneladas):"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(244, 17)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox43)
        Me.GroupBox15.Controls.Add(Me.TextBox44)
        Me.GroupBox15.Controls.Add(Me.TextBox45)
        Me.GroupBox15.Controls.Add(Me.Label43)
        Me.GroupBox15.Controls.Add(Me.Label44)
        Me.GroupBox15.Controls.Add(Me.Label45)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox15.TabIndex = 4
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "MANGA"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(256, 90)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(202, 22)
        Me.TextBox43.TabIndex = 8
        Me.TextBox43.Text = "323253"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(256, 53)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(202, 22)
        Me.TextBox44.TabIndex = 7
        Me.TextBox44.Text = "208985"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(256, 15)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(202, 22)
        Me.TextBox45.TabIndex = 6
        Me.TextBox45.Text = "9685"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 93)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(200, 17)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "Valor da produção (Mil Reais):"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 56)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(234, 17)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "Quantidade produzida (Toneladas):"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 18)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(244, 17)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox46)
        Me.GroupBox16.Controls.Add(Me.TextBox47)
        Me.GroupBox16.Controls.Add(Me.TextBox48)
        Me.GroupBox16.Controls.Add(Me.Label46)
        Me.GroupBox16.Controls.Add(Me.Label47)
        Me.GroupBox16.Controls.Add(Me.Label48)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "UVA"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(256, 90)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(202, 22)
        Me.TextBox46.TabIndex = 5
        Me.TextBox46.Text = "641866"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(256, 53)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(202, 22)
        Me.TextBox47.TabIndex = 4
        Me.TextBox47.Text = "223244"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(256, 15)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(202, 22)
        Me.TextBox48.TabIndex = 3
        Me.TextBox48.Text = "6202"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 93)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(200, 17)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "Valor da produção (Mil Reais):"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 56)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(234, 17)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Quantidade produzida (Toneladas):"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 18)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(244, 17)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox17)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Controls.Add(Me.GroupBox20)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(476, 553)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "2014"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox49)
        Me.GroupBox17.Controls.Add(Me.TextBox50)
        Me.GroupBox17.Controls.Add(Me.TextBox51)
        Me.GroupBox17.Controls.Add(Me.Label49)
        Me.GroupBox17.Controls.Add(Me.Label50)
        Me.GroupBox17.Controls.Add(Me.Label51)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox17.TabIndex = 5
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(256, 90)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(202, 22)
        Me.TextBox49.TabIndex = 8
        Me.TextBox49.Text = "425"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(256, 53)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(202, 22)
        Me.TextBox50.TabIndex = 7
        Me.TextBox50.Text = "4935"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(256, 15)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(202, 22)
        Me.TextBox51.TabIndex = 6
        Me.TextBox51.Text = "157"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 93)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(200, 17)
        Me.Label49.TabIndex = 5
        Me.Label49.Text = "Valor da produção (Mil Reais):"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 56)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(234, 17)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "Quantidade produzida (Toneladas):"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(244, 17)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox52)
        Me.GroupBox18.Controls.Add(Me.TextBox53)
        Me.GroupBox18.Controls.Add(Me.TextBox54)
        Me.GroupBox18.Controls.Add(Me.Label52)
        Me.GroupBox18.Controls.Add(Me.Label53)
        Me.GroupBox18.Controls.Add(Me.Label54)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox18.TabIndex = 6
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "GOIABA"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(256, 90)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(202, 22)
        Me.TextBox52.TabIndex = 11
        Me.TextBox52.Text = "94235"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(256, 53)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(202, 22)
        Me.TextBox53.TabIndex = 10
        Me.TextBox53.Text = "92135"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(256, 15)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(202, 22)
        Me.TextBox54.TabIndex = 9
        Me.TextBox54.Text = "3098"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 93)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(200, 17)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "Valor da produção (Mil Reais):"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 56)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(234, 17)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Quantidade produzida (Toneladas):"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 18)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(244, 17)
        Me.Label54.TabIndex = 3
        Me.Label54.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox55)
        Me.GroupBox19.Controls.Add(Me.TextBox56)
        Me.GroupBox19.Controls.Add(Me.TextBox57)
        Me.GroupBox19.Controls.Add(Me.Label55)
        Me.GroupBox19.Controls.Add(Me.Label56)
        Me.GroupBox19.Controls.Add(Me.Label57)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox19.TabIndex = 4
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "MANGA"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(256, 90)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(202, 22)
        Me.TextBox55.TabIndex = 8
        Me.TextBox55.Text = "141885"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(256, 53)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(202, 22)
        Me.TextBox56.TabIndex = 7
        Me.TextBox56.Text = "214183"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(256, 15)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(202, 22)
        Me.TextBox57.TabIndex = 6
        Me.TextBox57.Text = "10339"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 93)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(200, 17)
        Me.Label55.TabIndex = 5
        Me.Label55.Text = "Valor da produção (Mil Reais):"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 56)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(234, 17)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "Quantidade produzida (Toneladas):"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 18)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(244, 17)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox58)
        Me.GroupBox20.Controls.Add(Me.TextBox59)
        Me.GroupBox20.Controls.Add(Me.TextBox60)
        Me.GroupBox20.Controls.Add(Me.Label58)
        Me.GroupBox20.Controls.Add(Me.Label59)
        Me.GroupBox20.Controls.Add(Me.Label60)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "UVA"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(256, 90)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(202, 22)
        Me.TextBox58.TabIndex = 5
        Me.TextBox58.Text = "387174"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(256, 53)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(202, 22)
        Me.TextBox59.TabIndex = 4
        Me.TextBox59.Text = "223621"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(256, 15)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(202, 22)
        Me.TextBox60.TabIndex = 3
        Me.TextBox60.Text = "6212"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 93)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(200, 17)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "Valor da produção (Mil Reais):"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 56)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(234, 17)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "Quantidade produzida (Toneladas):"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 18)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(244, 17)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Controls.Add(Me.GroupBox22)
        Me.TabPage6.Controls.Add(Me.GroupBox23)
        Me.TabPage6.Controls.Add(Me.GroupBox24)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(476, 553)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "2015"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.TextBox61)
        Me.GroupBox21.Controls.Add(Me.TextBox62)
        Me.GroupBox21.Controls.Add(Me.TextBox63)
        Me.GroupBox21.Controls.Add(Me.Label61)
        Me.GroupBox21.Controls.Add(Me.Label62)
        Me.GroupBox21.Controls.Add(Me.Label63)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox21.TabIndex = 5
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(256, 90)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(202, 22)
        Me.TextBox61.TabIndex = 8
        Me.TextBox61.Text = "459"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(256, 53)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(202, 22)
        Me.TextBox62.TabIndex = 7
        Me.TextBox62.Text = "7440"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(256, 15)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(202, 22)
        Me.TextBox63.TabIndex = 6
        Me.TextBox63.Text = "380"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 93)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(200, 17)
        Me.Label61.TabIndex = 5
        Me.Label61.Text = "Valor da produção (Mil Reais):"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 56)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(234, 17)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "Quantidade produzida (Toneladas):"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(244, 17)
        Me.Label63.TabIndex = 3
        Me.Label63.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.TextBox64)
        Me.GroupBox22.Controls.Add(Me.TextBox65)
        Me.GroupBox22.Controls.Add(Me.TextBox66)
        Me.GroupBox22.Controls.Add(Me.Label64)
        Me.GroupBox22.Controls.Add(Me.Label65)
        Me.GroupBox22.Controls.Add(Me.Label66)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox22.TabIndex = 6
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "GOIABA"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(256, 90)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(202, 22)
        Me.TextBox64.TabIndex = 11
        Me.TextBox64.Text = "163348"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(256, 53)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(202, 22)
        Me.TextBox65.TabIndex = 10
        Me.TextBox65.Text = "140365"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(256, 15)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(202, 22)
        Me.TextBox66.TabIndex = 9
        Me.TextBox66.Text = "4306"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 93)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(200, 17)
        Me.Label64.TabIndex = 5
        Me.Label64.Text = "Valor da produção (Mil Reais):"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 56)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(234, 17)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "Quantidade produzida (Toneladas):"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 18)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(244, 17)
        Me.Label66.TabIndex = 3
        Me.Label66.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TextBox67)
        Me.GroupBox23.Controls.Add(Me.TextBox68)
        Me.GroupBox23.Controls.Add(Me.TextBox69)
        Me.GroupBox23.Controls.Add(Me.Label67)
        Me.GroupBox23.Controls.Add(Me.Label68)
        Me.GroupBox23.Controls.Add(Me.Label69)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox23.TabIndex = 4
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "MANGA"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(256, 90)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(202, 22)
        Me.TextBox67.TabIndex = 8
        Me.TextBox67.Text = "256963"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(256, 53)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(202, 22)
        Me.TextBox68.TabIndex = 7
        Me.TextBox68.Text = "233830"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(256, 15)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(202, 22)
        Me.TextBox69.TabIndex = 6
        Me.TextBox69.Text = "10569"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 93)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(200, 17)
        Me.Label67.TabIndex = 5
        Me.Label67.Text = "Valor da produção (Mil Reais):"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 56)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(234, 17)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "Quantidade produzida (Toneladas):"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 18)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(244, 17)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.TextBox70)
        Me.GroupBox24.Controls.Add(Me.TextBox71)
        Me.GroupBox24.Controls.Add(Me.TextBox72)
        Me.GroupBox24.Controls.Add(Me.Label70)
        Me.GroupBox24.Controls.Add(Me.Label71)
        Me.GroupBox24.Controls.Add(Me.Label72)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox24.TabIndex = 3
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "UVA"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(256, 90)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(202, 22)
        Me.TextBox70.TabIndex = 5
        Me.TextBox70.Text = "542522"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(256, 53)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(202, 22)
        Me.TextBox71.TabIndex = 4
        Me.TextBox71.Text = "224269"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(256, 15)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(202, 22)
        Me.TextBox72.TabIndex = 3
        Me.TextBox72.Text = "6229"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 93)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(200, 17)
        Me.Label70.TabIndex = 2
        Me.Label70.Text = "Valor da produção (Mil Reais):"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 56)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(234, 17)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "Quantidade produzida (Toneladas):"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 18)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(244, 17)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox25)
        Me.TabPage7.Controls.Add(Me.GroupBox26)
        Me.TabPage7.Controls.Add(Me.GroupBox27)
        Me.TabPage7.Controls.Add(Me.GroupBox28)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(476, 553)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "2016"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.TextBox73)
        Me.GroupBox25.Controls.Add(Me.TextBox74)
        Me.GroupBox25.Controls.Add(Me.TextBox75)
        Me.GroupBox25.Controls.Add(Me.Label73)
        Me.GroupBox25.Controls.Add(Me.Label74)
        Me.GroupBox25.Controls.Add(Me.Label75)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox25.TabIndex = 5
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(256, 90)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(202, 22)
        Me.TextBox73.TabIndex = 8
        Me.TextBox73.Text = "406"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(256, 53)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(202, 22)
        Me.TextBox74.TabIndex = 7
        Me.TextBox74.Text = "5160"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(256, 15)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(202, 22)
        Me.TextBox75.TabIndex = 6
        Me.TextBox75.Text = "157"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 93)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(200, 17)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "Valor da produção (Mil Reais):"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 56)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(234, 17)
        Me.Label74.TabIndex = 4
        Me.Label74.Text = "Quantidade produzida (Toneladas):"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 18)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(244, 17)
        Me.Label75.TabIndex = 3
        Me.Label75.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.TextBox76)
        Me.GroupBox26.Controls.Add(Me.TextBox77)
        Me.GroupBox26.Controls.Add(Me.TextBox78)
        Me.GroupBox26.Controls.Add(Me.Label76)
        Me.GroupBox26.Controls.Add(Me.Label77)
        Me.GroupBox26.Controls.Add(Me.Label78)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox26.TabIndex = 6
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "GOIABA"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(256, 90)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(202, 22)
        Me.TextBox76.TabIndex = 11
        Me.TextBox76.Text = "156507"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(256, 53)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(202, 22)
        Me.TextBox77.TabIndex = 10
        Me.TextBox77.Text = "125745"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(256, 15)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(202, 22)
        Me.TextBox78.TabIndex = 9
        Me.TextBox78.Text = "3806"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 93)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(200, 17)
        Me.Label76.TabIndex = 5
        Me.Label76.Text = "Valor da produção (Mil Reais):"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(6, 56)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(234, 17)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "Quantidade produzida (Toneladas):"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 18)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(244, 17)
        Me.Label78.TabIndex = 3
        Me.Label78.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.TextBox79)
        Me.GroupBox27.Controls.Add(Me.TextBox80)
        Me.GroupBox27.Controls.Add(Me.TextBox81)
        Me.GroupBox27.Controls.Add(Me.Label79)
        Me.GroupBox27.Controls.Add(Me.Label80)
        Me.GroupBox27.Controls.Add(Me.Label81)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox27.TabIndex = 4
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "MANGA"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(256, 90)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(202, 22)
        Me.TextBox79.TabIndex = 8
        Me.TextBox79.Text = "223497"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(256, 53)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(202, 22)
        Me.TextBox80.TabIndex = 7
        Me.TextBox80.Text = "226798"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(256, 15)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(202, 22)
        Me.TextBox81.TabIndex = 6
        Me.TextBox81.Text = "10596"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 93)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(200, 17)
        Me.Label79.TabIndex = 5
        Me.Label79.Text = "Valor da produção (Mil Reais):"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(6, 56)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(234, 17)
        Me.Label80.TabIndex = 4
        Me.Label80.Text = "Quantidade produzida (Toneladas):"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(6, 18)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(244, 17)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.TextBox82)
        Me.GroupBox28.Controls.Add(Me.TextBox83)
        Me.GroupBox28.Controls.Add(Me.TextBox84)
        Me.GroupBox28.Controls.Add(Me.Label82)
        Me.GroupBox28.Controls.Add(Me.Label83)
        Me.GroupBox28.Controls.Add(Me.Label84)
        Me.GroupBox28.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox28.TabIndex = 3
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "UVA"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(256, 90)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(202, 22)
        Me.TextBox82.TabIndex = 5
        Me.TextBox82.Text = "723499"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(256, 53)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(202, 22)
        Me.TextBox83.TabIndex = 4
        Me.TextBox83.Text = "355343"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(256, 15)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(202, 22)
        Me.TextBox84.TabIndex = 3
        Me.TextBox84.Text = "6389"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(6, 93)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(200, 17)
        Me.Label82.TabIndex = 2
        Me.Label82.Text = "Valor da produção (Mil Reais):"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 56)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(234, 17)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "Quantidade produzida (Toneladas):"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 18)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(244, 17)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox29)
        Me.TabPage8.Controls.Add(Me.GroupBox30)
        Me.TabPage8.Controls.Add(Me.GroupBox31)
        Me.TabPage8.Controls.Add(Me.GroupBox32)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(476, 553)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "2017"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.TextBox85)
        Me.GroupBox29.Controls.Add(Me.TextBox86)
        Me.GroupBox29.Controls.Add(Me.TextBox87)
        Me.GroupBox29.Controls.Add(Me.Label85)
        Me.GroupBox29.Controls.Add(Me.Label86)
        Me.GroupBox29.Controls.Add(Me.Label87)
        Me.GroupBox29.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox29.TabIndex = 5
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(256, 90)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(202, 22)
        Me.TextBox85.TabIndex = 8
        Me.TextBox85.Text = "613"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(256, 53)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(202, 22)
        Me.TextBox86.TabIndex = 7
        Me.TextBox86.Text = "4865"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(256, 15)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(202, 22)
        Me.TextBox87.TabIndex = 6
        Me.TextBox87.Text = "152"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 93)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(200, 17)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "Valor da produção (Mil Reais):"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 56)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(234, 17)
        Me.Label86.TabIndex = 4
        Me.Label86.Text = "Quantidade produzida (Toneladas):"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 18)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(244, 17)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.TextBox88)
        Me.GroupBox30.Controls.Add(Me.TextBox89)
        Me.GroupBox30.Controls.Add(Me.TextBox90)
        Me.GroupBox30.Controls.Add(Me.Label88)
        Me.GroupBox30.Controls.Add(Me.Label89)
        Me.GroupBox30.Controls.Add(Me.Label90)
        Me.GroupBox30.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox30.TabIndex = 6
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "GOIABA"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(256, 90)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(202, 22)
        Me.TextBox88.TabIndex = 11
        Me.TextBox88.Text = "179700"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(256, 53)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(202, 22)
        Me.TextBox89.TabIndex = 10
        Me.TextBox89.Text = "116845"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(256, 15)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(202, 22)
        Me.TextBox90.TabIndex = 9
        Me.TextBox90.Text = "3521"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 93)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(200, 17)
        Me.Label88.TabIndex = 5
        Me.Label88.Text = "Valor da produção (Mil Reais):"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 56)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(234, 17)
        Me.Label89.TabIndex = 4
        Me.Label89.Text = "Quantidade produzida (Toneladas):"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 18)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(244, 17)
        Me.Label90.TabIndex = 3
        Me.Label90.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.TextBox91)
        Me.GroupBox31.Controls.Add(Me.TextBox92)
        Me.GroupBox31.Controls.Add(Me.TextBox93)
        Me.GroupBox31.Controls.Add(Me.Label91)
        Me.GroupBox31.Controls.Add(Me.Label92)
        Me.GroupBox31.Controls.Add(Me.Label93)
        Me.GroupBox31.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox31.TabIndex = 4
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "MANGA"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(256, 90)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(202, 22)
        Me.TextBox91.TabIndex = 8
        Me.TextBox91.Text = "221664"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(256, 53)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(202, 22)
        Me.TextBox92.TabIndex = 7
        Me.TextBox92.Text = "237364"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(256, 15)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(202, 22)
        Me.TextBox93.TabIndex = 6
        Me.TextBox93.Text = "10421"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 93)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(200, 17)
        Me.Label91.TabIndex = 5
        Me.Label91.Text = "Valor da produção (Mil Reais):"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 56)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(234, 17)
        Me.Label92.TabIndex = 4
        Me.Label92.Text = "Quantidade produzida (Toneladas):"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 18)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(244, 17)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.TextBox94)
        Me.GroupBox32.Controls.Add(Me.TextBox95)
        Me.GroupBox32.Controls.Add(Me.TextBox96)
        Me.GroupBox32.Controls.Add(Me.Label94)
        Me.GroupBox32.Controls.Add(Me.Label95)
        Me.GroupBox32.Controls.Add(Me.Label96)
        Me.GroupBox32.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox32.TabIndex = 3
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "UVA"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(256, 90)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(202, 22)
        Me.TextBox94.TabIndex = 5
        Me.TextBox94.Text = "883087"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(256, 53)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(202, 22)
        Me.TextBox95.TabIndex = 4
        Me.TextBox95.Text = "429550"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(256, 15)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(202, 22)
        Me.TextBox96.TabIndex = 3
        Me.TextBox96.Text = "7904"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(6, 93)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(200, 17)
        Me.Label94.TabIndex = 2
        Me.Label94.Text = "Valor da produção (Mil Reais):"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 56)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(234, 17)
        Me.Label95.TabIndex = 1
        Me.Label95.Text = "Quantidade produzida (Toneladas):"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 18)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(244, 17)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox33)
        Me.TabPage9.Controls.Add(Me.GroupBox34)
        Me.TabPage9.Controls.Add(Me.GroupBox35)
        Me.TabPage9.Controls.Add(Me.GroupBox36)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(476, 553)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "2018"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.TextBox97)
        Me.GroupBox33.Controls.Add(Me.TextBox98)
        Me.GroupBox33.Controls.Add(Me.TextBox99)
        Me.GroupBox33.Controls.Add(Me.Label97)
        Me.GroupBox33.Controls.Add(Me.Label98)
        Me.GroupBox33.Controls.Add(Me.Label99)
        Me.GroupBox33.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox33.TabIndex = 5
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(256, 90)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(202, 22)
        Me.TextBox97.TabIndex = 8
        Me.TextBox97.Text = "890"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(256, 53)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(202, 22)
        Me.TextBox98.TabIndex = 7
        Me.TextBox98.Text = "5935"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(256, 15)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(202, 22)
        Me.TextBox99.TabIndex = 6
        Me.TextBox99.Text = "174"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 93)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(200, 17)
        Me.Label97.TabIndex = 5
        Me.Label97.Text = "Valor da produção (Mil Reais):"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 56)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(234, 17)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "Quantidade produzida (Toneladas):"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 18)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(244, 17)
        Me.Label99.TabIndex = 3
        Me.Label99.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.TextBox100)
        Me.GroupBox34.Controls.Add(Me.TextBox101)
        Me.GroupBox34.Controls.Add(Me.TextBox102)
        Me.GroupBox34.Controls.Add(Me.Label100)
        Me.GroupBox34.Controls.Add(Me.Label101)
        Me.GroupBox34.Controls.Add(Me.Label102)
        Me.GroupBox34.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox34.TabIndex = 6
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "GOIABA"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(256, 90)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(202, 22)
        Me.TextBox100.TabIndex = 11
        Me.TextBox100.Text = "306201"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(256, 53)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(202, 22)
        Me.TextBox101.TabIndex = 10
        Me.TextBox101.Text = "183883"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(256, 15)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(202, 22)
        Me.TextBox102.TabIndex = 9
        Me.TextBox102.Text = "4066"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 93)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(200, 17)
        Me.Label100.TabIndex = 5
        Me.Label100.Text = "Valor da produção (Mil Reais):"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 56)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(234, 17)
        Me.Label101.TabIndex = 4
        Me.Label101.Text = "Quantidade produzida (Toneladas):"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 18)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(244, 17)
        Me.Label102.TabIndex = 3
        Me.Label102.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.TextBox103)
        Me.GroupBox35.Controls.Add(Me.TextBox104)
        Me.GroupBox35.Controls.Add(Me.TextBox105)
        Me.GroupBox35.Controls.Add(Me.Label103)
        Me.GroupBox35.Controls.Add(Me.Label104)
        Me.GroupBox35.Controls.Add(Me.Label105)
        Me.GroupBox35.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox35.TabIndex = 4
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "MANGA"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(256, 90)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(202, 22)
        Me.TextBox103.TabIndex = 8
        Me.TextBox103.Text = "565394"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(256, 53)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(202, 22)
        Me.TextBox104.TabIndex = 7
        Me.TextBox104.Text = "492775"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(256, 15)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(202, 22)
        Me.TextBox105.TabIndex = 6
        Me.TextBox105.Text = "11637"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 93)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(200, 17)
        Me.Label103.TabIndex = 5
        Me.Label103.Text = "Valor da produção (Mil Reais):"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(6, 56)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(234, 17)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "Quantidade produzida (Toneladas):"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(6, 18)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(244, 17)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.TextBox106)
        Me.GroupBox36.Controls.Add(Me.TextBox107)
        Me.GroupBox36.Controls.Add(Me.TextBox108)
        Me.GroupBox36.Controls.Add(Me.Label106)
        Me.GroupBox36.Controls.Add(Me.Label107)
        Me.GroupBox36.Controls.Add(Me.Label108)
        Me.GroupBox36.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox36.TabIndex = 3
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "UVA"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(256, 90)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(202, 22)
        Me.TextBox106.TabIndex = 5
        Me.TextBox106.Text = "968300"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(256, 53)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(202, 22)
        Me.TextBox107.TabIndex = 4
        Me.TextBox107.Text = "409297"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(256, 15)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(202, 22)
        Me.TextBox108.TabIndex = 3
        Me.TextBox108.Text = "8112"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(6, 93)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(200, 17)
        Me.Label106.TabIndex = 2
        Me.Label106.Text = "Valor da produção (Mil Reais):"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 56)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(234, 17)
        Me.Label107.TabIndex = 1
        Me.Label107.Text = "Quantidade produzida (Toneladas):"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 18)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(244, 17)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "Área destinada à colheita (Hectares):"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox37)
        Me.TabPage10.Controls.Add(Me.GroupBox38)
        Me.TabPage10.Controls.Add(Me.GroupBox39)
        Me.TabPage10.Controls.Add(Me.GroupBox40)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(476, 553)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "2019"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.TextBox109)
        Me.GroupBox37.Controls.Add(Me.TextBox110)
        Me.GroupBox37.Controls.Add(Me.TextBox111)
        Me.GroupBox37.Controls.Add(Me.Label109)
        Me.GroupBox37.Controls.Add(Me.Label110)
        Me.GroupBox37.Controls.Add(Me.Label111)
        Me.GroupBox37.Location = New System.Drawing.Point(6, 413)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox37.TabIndex = 5
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "CANA-DE-AÇUCAR"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(256, 90)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(202, 22)
        Me.TextBox109.TabIndex = 8
        Me.TextBox109.Text = "1006"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(256, 53)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(202, 22)
        Me.TextBox110.TabIndex = 7
        Me.TextBox110.Text = "7065"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(256, 15)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(202, 22)
        Me.TextBox111.TabIndex = 6
        Me.TextBox111.Text = "196"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 93)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(200, 17)
        Me.Label109.TabIndex = 5
        Me.Label109.Text = "Valor da produção (Mil Reais):"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 56)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(234, 17)
        Me.Label110.TabIndex = 4
        Me.Label110.Text = "Quantidade produzida (Toneladas):"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 18)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(244, 17)
        Me.Label111.TabIndex = 3
        Me.Label111.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.TextBox112)
        Me.GroupBox38.Controls.Add(Me.TextBox113)
        Me.GroupBox38.Controls.Add(Me.TextBox114)
        Me.GroupBox38.Controls.Add(Me.Label112)
        Me.GroupBox38.Controls.Add(Me.Label113)
        Me.GroupBox38.Controls.Add(Me.Label114)
        Me.GroupBox38.Location = New System.Drawing.Point(6, 279)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox38.TabIndex = 6
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "GOIABA"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(256, 90)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(202, 22)
        Me.TextBox112.TabIndex = 11
        Me.TextBox112.Text = "358834"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(256, 53)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(202, 22)
        Me.TextBox113.TabIndex = 10
        Me.TextBox113.Text = "185516"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(256, 15)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(202, 22)
        Me.TextBox114.TabIndex = 9
        Me.TextBox114.Text = "4437"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(6, 93)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(200, 17)
        Me.Label112.TabIndex = 5
        Me.Label112.Text = "Valor da produção (Mil Reais):"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 56)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(234, 17)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "Quantidade produzida (Toneladas):"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(6, 18)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(244, 17)
        Me.Label114.TabIndex = 3
        Me.Label114.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.TextBox115)
        Me.GroupBox39.Controls.Add(Me.TextBox116)
        Me.GroupBox39.Controls.Add(Me.TextBox117)
        Me.GroupBox39.Controls.Add(Me.Label115)
        Me.GroupBox39.Controls.Add(Me.Label116)
        Me.GroupBox39.Controls.Add(Me.Label117)
        Me.GroupBox39.Location = New System.Drawing.Point(6, 145)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox39.TabIndex = 4
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "MANGA"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(256, 90)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(202, 22)
        Me.TextBox115.TabIndex = 8
        Me.TextBox115.Text = "545460"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(256, 53)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(202, 22)
        Me.TextBox116.TabIndex = 7
        Me.TextBox116.Text = "514278"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(256, 15)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(202, 22)
        Me.TextBox117.TabIndex = 6
        Me.TextBox117.Text = "13841"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(6, 93)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(200, 17)
        Me.Label115.TabIndex = 5
        Me.Label115.Text = "Valor da produção (Mil Reais):"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(6, 56)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(234, 17)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "Quantidade produzida (Toneladas):"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(6, 18)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(244, 17)
        Me.Label117.TabIndex = 3
        Me.Label117.Text = "Área destinada à colheita (Hectares):"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.TextBox118)
        Me.GroupBox40.Controls.Add(Me.TextBox119)
        Me.GroupBox40.Controls.Add(Me.TextBox120)
        Me.GroupBox40.Controls.Add(Me.Label118)
        Me.GroupBox40.Controls.Add(Me.Label119)
        Me.GroupBox40.Controls.Add(Me.Label120)
        Me.GroupBox40.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox40.TabIndex = 3
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "UVA"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(256, 90)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(202, 22)
        Me.TextBox118.TabIndex = 5
        Me.TextBox118.Text = "1221384"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(256, 53)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(202, 22)
        Me.TextBox119.TabIndex = 4
        Me.TextBox119.Text = "439460"
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(256, 15)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(202, 22)
        Me.TextBox120.TabIndex = 3
        Me.TextBox120.Text = "8178"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(6, 93)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(200, 17)
        Me.Label118.TabIndex = 2
        Me.Label118.Text = "Valor da produção (Mil Reais):"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(6, 56)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(234, 17)
        Me.Label119.TabIndex = 1
        Me.Label119.Text = "Quantidade produzida (Toneladas):"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(6, 18)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(244, 17)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "Área destinada à colheita (Hectares):"
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(374, 603)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 48)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(436, 603)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 48)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 664)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurações"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
