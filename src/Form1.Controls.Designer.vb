Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 290)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(4, 302)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 15)
        Me.Label1.Text = "http://freeware.example"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(67, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 27)
        Me.Label2.Text = "Free software v.1.0 by X.Y."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(70, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(70, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(170, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(70, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(170, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(70, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(70, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(100, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(10, 90)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(90, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(10, 90)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(90, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(140, 90)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(90, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(140, 90)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(90, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(12, 10)
        Me.Panel1.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(0, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 290)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(10, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 20)
        Me.Label3.Text = "LEGGERE ATTENTAMENTE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.PictureBox14)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.PictureBox13)
        Me.Panel2.Controls.Add(Me.PictureBox12)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Location = New System.Drawing.Point(3, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(15, 10)
        Me.Panel2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 36)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(233, 281)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(0, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 20)
        Me.Label5.Text = "Toccare l'immagine per informazioni"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(20, 81)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox1.Items.Add("Abete")
        Me.ComboBox1.Items.Add("Achillea")
        Me.ComboBox1.Items.Add("Aglio")
        Me.ComboBox1.Items.Add("Agnocasto")
        Me.ComboBox1.Items.Add("Agrifoglio")
        Me.ComboBox1.Items.Add("Agrimonia")
        Me.ComboBox1.Items.Add("Alga bruna")
        Me.ComboBox1.Items.Add("Altea")
        Me.ComboBox1.Items.Add("Alloro")
        Me.ComboBox1.Items.Add("Ananas")
        Me.ComboBox1.Items.Add("Aneto")
        Me.ComboBox1.Items.Add("Angelica")
        Me.ComboBox1.Items.Add("Anice")
        Me.ComboBox1.Items.Add("Arancia")
        Me.ComboBox1.Items.Add("Aristolochia")
        Me.ComboBox1.Items.Add("Arnica")
        Me.ComboBox1.Items.Add("Arpagofito")
        Me.ComboBox1.Items.Add("Asparago")
        Me.ComboBox1.Items.Add("Belladonna")
        Me.ComboBox1.Items.Add("Betulla")
        Me.ComboBox1.Items.Add("Biancospino")
        Me.ComboBox1.Items.Add("Bonagra")
        Me.ComboBox1.Items.Add("Brugo")
        Me.ComboBox1.Items.Add("Calendula")
        Me.ComboBox1.Items.Add("Cappuccina")
        Me.ComboBox1.Items.Add("Carciofo")
        Me.ComboBox1.Items.Add("Cardiaca")
        Me.ComboBox1.Items.Add("Cardo Benedetto")
        Me.ComboBox1.Items.Add("Cardo Mariano")
        Me.ComboBox1.Items.Add("Carota")
        Me.ComboBox1.Items.Add("Castagno")
        Me.ComboBox1.Items.Add("Cavolo")
        Me.ComboBox1.Items.Add("Cedrina o Erba Limoncina")
        Me.ComboBox1.Items.Add("Celidonia")
        Me.ComboBox1.Items.Add("Centaura Minore o Biondella")
        Me.ComboBox1.Items.Add("Cicoria")
        Me.ComboBox1.Items.Add("Cola")
        Me.ComboBox1.Items.Add("Consolida")
        Me.ComboBox1.Items.Add("Cotogno")
        Me.ComboBox1.Items.Add("Cramberry")
        Me.ComboBox1.Items.Add("Crespino")
        Me.ComboBox1.Items.Add("Curcuma")
        Me.ComboBox1.Items.Add("Cuscuta")
        Me.ComboBox1.Items.Add("Dragoncello")
        Me.ComboBox1.Items.Add("Drosera")
        Me.ComboBox1.Items.Add("Dulcamara")
        Me.ComboBox1.Items.Add("Ebbio o Sambuco Selvatico")
        Me.ComboBox1.Items.Add("Echinacea")
        Me.ComboBox1.Items.Add("Edera")
        Me.ComboBox1.Items.Add("Elicriso")
        Me.ComboBox1.Items.Add("Epilobio")
        Me.ComboBox1.Items.Add("Equiseto o Coda cavallina")
        Me.ComboBox1.Items.Add("Erba Benedetta o Ambretta")
        Me.ComboBox1.Items.Add("Erica")
        Me.ComboBox1.Items.Add("Eucalipto")
        Me.ComboBox1.Items.Add("Fagiolo")
        Me.ComboBox1.Items.Add("Finocchio")
        Me.ComboBox1.Items.Add("Fragola")
        Me.ComboBox1.Items.Add("Frangola")
        Me.ComboBox1.Items.Add("Frassino")
        Me.ComboBox1.Items.Add("Frassinella o Limonella")
        Me.ComboBox1.Items.Add("Fumaria")
        Me.ComboBox1.Items.Add("Gelso")
        Me.ComboBox1.Items.Add("Genziana")
        Me.ComboBox1.Items.Add("Ginepro")
        Me.ComboBox1.Items.Add("Ginestra")
        Me.ComboBox1.Items.Add("Gingko biloba")
        Me.ComboBox1.Items.Add("Ginseng siberiano")
        Me.ComboBox1.Items.Add("Gramigna")
        Me.ComboBox1.Items.Add("Grano o Frumento")
        Me.ComboBox1.Items.Add("Granturco o Granoturco")
        Me.ComboBox1.Items.Add("Hamamelis")
        Me.ComboBox1.Items.Add("Iperico")
        Me.ComboBox1.Items.Add("Ippocastano")
        Me.ComboBox1.Items.Add("Jasione")
        Me.ComboBox1.Items.Add("Lespedeza")
        Me.ComboBox1.Items.Add("Limone")
        Me.ComboBox1.Items.Add("Luppolo")
        Me.ComboBox1.Items.Add("Maggiorana")
        Me.ComboBox1.Items.Add("Malva")
        Me.ComboBox1.Items.Add("Marrobbio")
        Me.ComboBox1.Items.Add("Melanzana")
        Me.ComboBox1.Items.Add("Meliloto")
        Me.ComboBox1.Items.Add("Melissa")
        Me.ComboBox1.Items.Add("Melo")
        Me.ComboBox1.Items.Add("Menta Piperita")
        Me.ComboBox1.Items.Add("Menta puleggia o Mentuccia")
        Me.ComboBox1.Items.Add("Mercorella")
        Me.ComboBox1.Items.Add("Mirtillo")
        Me.ComboBox1.Items.Add("Mughetto")
        Me.ComboBox1.Items.Add("Nespolo")
        Me.ComboBox1.Items.Add("Noce")
        Me.ComboBox1.Items.Add("Olivo")
        Me.ComboBox1.Items.Add("Olmo")
        Me.ComboBox1.Items.Add("Origano")
        Me.ComboBox1.Items.Add("Ortica Comune")
        Me.ComboBox1.Items.Add("Ortosifon")
        Me.ComboBox1.Items.Add("Papaya")
        Me.ComboBox1.Items.Add("Parietaria")
        Me.ComboBox1.Items.Add("Pero")
        Me.ComboBox1.Items.Add("Pervinca")
        Me.ComboBox1.Items.Add("Piantaggine")
        Me.ComboBox1.Items.Add("Pilosella")
        Me.ComboBox1.Items.Add("Pimpinella")
        Me.ComboBox1.Items.Add("Pino")
        Me.ComboBox1.Items.Add("Polmonaria")
        Me.ComboBox1.Items.Add("Portulaca")
        Me.ComboBox1.Items.Add("Prezzemolo")
        Me.ComboBox1.Items.Add("Primula")
        Me.ComboBox1.Items.Add("Pungitopo")
        Me.ComboBox1.Items.Add("Quercia")
        Me.ComboBox1.Items.Add("Rabarbaro")
        Me.ComboBox1.Items.Add("Rafano")
        Me.ComboBox1.Items.Add("Raperonzolo")
        Me.ComboBox1.Items.Add("Regina dei prati")
        Me.ComboBox1.Items.Add("Ricino")
        Me.ComboBox1.Items.Add("Romice")
        Me.ComboBox1.Items.Add("Rosa Canina")
        Me.ComboBox1.Items.Add("Rosmarino")
        Me.ComboBox1.Items.Add("Rovere")
        Me.ComboBox1.Items.Add("Rovo")
        Me.ComboBox1.Items.Add("Ruta")
        Me.ComboBox1.Items.Add("Salicaria")
        Me.ComboBox1.Items.Add("Salice")
        Me.ComboBox1.Items.Add("Salvia")
        Me.ComboBox1.Items.Add("Salvia Verbenaca")
        Me.ComboBox1.Items.Add("Sambuco")
        Me.ComboBox1.Items.Add("Saponaria")
        Me.ComboBox1.Items.Add("Senape nera")
        Me.ComboBox1.Items.Add("Serpillo o Pepolino")
        Me.ComboBox1.Items.Add("Sigillo di Salomone")
        Me.ComboBox1.Items.Add("Soia")
        Me.ComboBox1.Items.Add("Sorbo")
        Me.ComboBox1.Items.Add("Spinacio")
        Me.ComboBox1.Items.Add("Stramonio")
        Me.ComboBox1.Items.Add("Tanaceto")
        Me.ComboBox1.Items.Add("Tarassaco")
        Me.ComboBox1.Items.Add("Tiglio")
        Me.ComboBox1.Items.Add("Timo")
        Me.ComboBox1.Items.Add("Tormentilla o Potentilla")
        Me.ComboBox1.Items.Add("Trombone")
        Me.ComboBox1.Items.Add("Tuia")
        Me.ComboBox1.Items.Add("Uva Spina")
        Me.ComboBox1.Items.Add("Uva ursina")
        Me.ComboBox1.Items.Add("Verbasco")
        Me.ComboBox1.Items.Add("Verbena")
        Me.ComboBox1.Items.Add("Verga d'Oro")
        Me.ComboBox1.Items.Add("Veronica")
        Me.ComboBox1.Items.Add("Viburno o Pallone di Maggio")
        Me.ComboBox1.Items.Add("Viola del pensiero")
        Me.ComboBox1.Items.Add("Viola Mammola")
        Me.ComboBox1.Items.Add("Vischio")
        Me.ComboBox1.Items.Add("Vitalba")
        Me.ComboBox1.Items.Add("Vite")
        Me.ComboBox1.Items.Add("Zenzero")
        Me.ComboBox1.Location = New System.Drawing.Point(4, 36)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(233, 24)
        Me.ComboBox1.TabIndex = 4
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(70, 0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(170, 30)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(70, 30)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(70, 30)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.ComboBox2)
        Me.Panel3.Controls.Add(Me.PictureBox16)
        Me.Panel3.Controls.Add(Me.PictureBox17)
        Me.Panel3.Controls.Add(Me.PictureBox18)
        Me.Panel3.Location = New System.Drawing.Point(4, 52)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(17, 10)
        Me.Panel3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(4, 66)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(233, 250)
        Me.TextBox2.TabIndex = 8
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox2.Items.Add("Acidità gastrica")
        Me.ComboBox2.Items.Add("Acne")
        Me.ComboBox2.Items.Add("Aerofagia")
        Me.ComboBox2.Items.Add("Afta")
        Me.ComboBox2.Items.Add("Alopecia")
        Me.ComboBox2.Items.Add("Albuminuria")
        Me.ComboBox2.Items.Add("Amenorrea")
        Me.ComboBox2.Items.Add("Anemia")
        Me.ComboBox2.Items.Add("Ansia")
        Me.ComboBox2.Items.Add("Antinfiammatorio")
        Me.ComboBox2.Items.Add("Artrite")
        Me.ComboBox2.Items.Add("Artrosi")
        Me.ComboBox2.Items.Add("Ascariosi")
        Me.ComboBox2.Items.Add("Ascesso")
        Me.ComboBox2.Items.Add("Asma")
        Me.ComboBox2.Items.Add("Avitaminosi")
        Me.ComboBox2.Items.Add("Bronchite")
        Me.ComboBox2.Items.Add("Calcoli biliari e/o urinari")
        Me.ComboBox2.Items.Add("Calli")
        Me.ComboBox2.Items.Add("Catarro")
        Me.ComboBox2.Items.Add("Cattiva digestione")
        Me.ComboBox2.Items.Add("Cellulite")
        Me.ComboBox2.Items.Add("Cistite")
        Me.ComboBox2.Items.Add("Colesterolo")
        Me.ComboBox2.Items.Add("Colite")
        Me.ComboBox2.Items.Add("Congiuntivite")
        Me.ComboBox2.Items.Add("Contusioni")
        Me.ComboBox2.Items.Add("Diarrea")
        Me.ComboBox2.Items.Add("Disintossicante dal tabacco")
        Me.ComboBox2.Items.Add("Ecchimosi")
        Me.ComboBox2.Items.Add("Emicrania")
        Me.ComboBox2.Items.Add("Emorroidi")
        Me.ComboBox2.Items.Add("Enuresi")
        Me.ComboBox2.Items.Add("Faringite")
        Me.ComboBox2.Items.Add("Febbre")
        Me.ComboBox2.Items.Add("Flatulenza")
        Me.ComboBox2.Items.Add("Flebite")
        Me.ComboBox2.Items.Add("Forfora")
        Me.ComboBox2.Items.Add("Foruncoli")
        Me.ComboBox2.Items.Add("Gastrite")
        Me.ComboBox2.Items.Add("Geloni")
        Me.ComboBox2.Items.Add("Gengivite")
        Me.ComboBox2.Items.Add("Gotta")
        Me.ComboBox2.Items.Add("Infiammazioni della gola")
        Me.ComboBox2.Items.Add("Inappetenza")
        Me.ComboBox2.Items.Add("Influenza")
        Me.ComboBox2.Items.Add("Insonnia")
        Me.ComboBox2.Items.Add("Ipertensione arteriosa")
        Me.ComboBox2.Items.Add("Ipotensione arteriosa")
        Me.ComboBox2.Items.Add("Laringite")
        Me.ComboBox2.Items.Add("Mal d’auto o di mare")
        Me.ComboBox2.Items.Add("Mastite")
        Me.ComboBox2.Items.Add("Meteorismo")
        Me.ComboBox2.Items.Add("Miocardite")
        Me.ComboBox2.Items.Add("Nevralgie")
        Me.ComboBox2.Items.Add("Orticaria")
        Me.ComboBox2.Items.Add("Ossiuri")
        Me.ComboBox2.Items.Add("Otite")
        Me.ComboBox2.Items.Add("Palpitazioni")
        Me.ComboBox2.Items.Add("Pertosse")
        Me.ComboBox2.Items.Add("Punture di insetti")
        Me.ComboBox2.Items.Add("Raffreddore")
        Me.ComboBox2.Items.Add("Raucedine")
        Me.ComboBox2.Items.Add("Reumatismi")
        Me.ComboBox2.Items.Add("Ritenzione Urinaria")
        Me.ComboBox2.Items.Add("Seborrea")
        Me.ComboBox2.Items.Add("Sinusite")
        Me.ComboBox2.Items.Add("Stitichezza")
        Me.ComboBox2.Items.Add("Torcicollo")
        Me.ComboBox2.Items.Add("Tosse")
        Me.ComboBox2.Items.Add("Ulcera")
        Me.ComboBox2.Items.Add("Uretrite")
        Me.ComboBox2.Items.Add("Uricemia")
        Me.ComboBox2.Items.Add("Vaginite")
        Me.ComboBox2.Items.Add("Varici")
        Me.ComboBox2.Items.Add("Verruche")
        Me.ComboBox2.Items.Add("Vomito")
        Me.ComboBox2.Location = New System.Drawing.Point(4, 36)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(233, 24)
        Me.ComboBox2.TabIndex = 4
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(70, 0)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(170, 30)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(70, 30)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(70, 30)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Location = New System.Drawing.Point(3, 68)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(17, 10)
        Me.Panel4.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(40, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(241, 20)
        Me.Label6.Text = "http://freeware.example"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Form1"
        Me.Text = "Officinalis"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
