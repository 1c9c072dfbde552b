Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKalkulatorWynagrodzeń))
        Me.rdbStawka18 = New System.Windows.Forms.RadioButton()
        Me.rdbStawka32 = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtNetto = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblZaliczka = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblZdrowotneOdliczane = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.rdbMiejscowy = New System.Windows.Forms.RadioButton()
        Me.rdbZamiejscowy = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblPodatekDochodowy = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chbKwotaZmniejszająca = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnNettoToBrutto = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblEmerytalne = New System.Windows.Forms.Label()
        Me.lblRentowe = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblChorobowe = New System.Windows.Forms.Label()
        Me.lblSumaSpolecznego = New System.Windows.Forms.Label()
        Me.lblDochód = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblZdrowotne = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnego = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBrutto = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawChorobowych = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lblProcent = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawER = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.chbOgraniczenie = New System.Windows.Forms.CheckBox()
        Me.lblOgraniczoneZdrRent1 = New System.Windows.Forms.Label()
        Me.lblOgraniczoneEmerytRent = New System.Windows.Forms.Label()
        Me.chbEmerytalneRentowe = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblZdrowotneOgraniczone = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblPodatekOgraniczony = New System.Windows.Forms.Label()
        Me.lblZdrowotneOdliczOgraniczone = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rdbStawka1775 = New System.Windows.Forms.RadioButton()
        Me.rdbStawka17 = New System.Windows.Forms.RadioButton()
        Me.lblPodatekHipotetyczny = New System.Windows.Forms.Label()
        Me.lblKwotaZmniejszającaPodatek = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.rdbBrak = New System.Windows.Forms.RadioButton()
        Me.lblKUP = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.chbPrzekroczenieLimitu = New System.Windows.Forms.CheckBox()
        Me.chb26Lat = New System.Windows.Forms.CheckBox()
        Me.lblHipotetyczny = New System.Windows.Forms.Label()
        Me.chbKUPNowe2019 = New System.Windows.Forms.CheckBox()
        Me.BtnZakończ = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblPodstawaWypadkowaPracodawcy = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblWypadkoweTekst = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.nmrStopa = New System.Windows.Forms.NumericUpDown()
        Me.lblSumaSpołecznychPracod = New System.Windows.Forms.Label()
        Me.lblWypadkowe = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaERPracodawcy = New System.Windows.Forms.Label()
        Me.lblEmerytalnePracod = New System.Windows.Forms.Label()
        Me.lblRentowePracod = New System.Windows.Forms.Label()
        Me.lblOgraniczone2 = New System.Windows.Forms.Label()
        Me.lblOgraniczone3 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaFunduszy = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.btnSprawdzFundusze = New System.Windows.Forms.Button()
        Me.chbFundGwarŚwiadPrac = New System.Windows.Forms.CheckBox()
        Me.chbFunduszPracy = New System.Windows.Forms.CheckBox()
        Me.lblSumaFunduszy = New System.Windows.Forms.Label()
        Me.lblFGŚP = New System.Windows.Forms.Label()
        Me.lblFunduszPracy = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tabTab = New System.Windows.Forms.TabControl()
        Me.tabPracownik = New System.Windows.Forms.TabPage()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cmbRok = New System.Windows.Forms.ComboBox()
        Me.tabPracodawca = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblZUSRazem = New System.Windows.Forms.Label()
        Me.lblFunduszeRazem = New System.Windows.Forms.Label()
        Me.lblZdrowotneRazem = New System.Windows.Forms.Label()
        Me.lblSpoleczneRazem = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblKosztyRazem = New System.Windows.Forms.Label()
        Me.lblNarzutRazem = New System.Windows.Forms.Label()
        Me.lblBruttoRazem = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.tabOgraniczenie = New System.Windows.Forms.TabPage()
        Me.lblAktywnyRok = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblPrzekroczenieRóżnica = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblOgraniczenieMiesięczneTekst = New System.Windows.Forms.Label()
        Me.lblLimit = New System.Windows.Forms.Label()
        Me.grpOświadczenie = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtPrzychódDrugiegoPracodawcy = New System.Windows.Forms.TextBox()
        Me.txtSumaWszystkichPracodawców = New System.Windows.Forms.TextBox()
        Me.grpMiesiące = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblSumaRoku = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtLuty = New System.Windows.Forms.TextBox()
        Me.txtMarzec = New System.Windows.Forms.TextBox()
        Me.txtKwiecień = New System.Windows.Forms.TextBox()
        Me.txtMaj = New System.Windows.Forms.TextBox()
        Me.txtCzerwiec = New System.Windows.Forms.TextBox()
        Me.txtLipiec = New System.Windows.Forms.TextBox()
        Me.txtSierpień = New System.Windows.Forms.TextBox()
        Me.txtWrzesień = New System.Windows.Forms.TextBox()
        Me.txtPaździernik = New System.Windows.Forms.TextBox()
        Me.txtListopad = New System.Windows.Forms.TextBox()
        Me.txtStyczeń = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblLimitRoczny = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.rdbPracaWielu = New System.Windows.Forms.RadioButton()
        Me.rdbPracaJedna = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.btnNiepełnyMiesiąc = New System.Windows.Forms.Button()
        Me.btnInneProdukty = New System.Windows.Forms.Button()
        Me.btnWydruk = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nmrStopa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.tabTab.SuspendLayout()
        Me.tabPracownik.SuspendLayout()
        Me.tabPracodawca.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tabOgraniczenie.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.grpOświadczenie.SuspendLayout()
        Me.grpMiesiące.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdbStawka18
        '
        Me.rdbStawka18.AutoSize = True
        Me.rdbStawka18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka18.Location = New System.Drawing.Point(10, 27)
        Me.rdbStawka18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka18.Name = "rdbStawka18"
        Me.rdbStawka18.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka18.TabIndex = 29
        Me.rdbStawka18.Text = "18%"
        Me.rdbStawka18.UseVisualStyleBackColor = True
        '
        'rdbStawka32
        '
        Me.rdbStawka32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbStawka32.AutoSize = True
        Me.rdbStawka32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka32.Location = New System.Drawing.Point(79, 27)
        Me.rdbStawka32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka32.Name = "rdbStawka32"
        Me.rdbStawka32.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka32.TabIndex = 30
        Me.rdbStawka32.Text = "32%"
        Me.rdbStawka32.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label18.Location = New System.Drawing.Point(49, 67)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 80
        Me.Label18.Text = "2019  wer. 4.2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(631, 9)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(16, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "autor: Jan Przykładowy"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(231, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(303, 34)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "Kalkulator wynagrodzeń"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNetto
        '
        Me.txtNetto.Enabled = False
        Me.txtNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNetto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNetto.Location = New System.Drawing.Point(384, 705)
        Me.txtNetto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNetto.Name = "txtNetto"
        Me.txtNetto.Size = New System.Drawing.Size(97, 24)
        Me.txtNetto.TabIndex = 72
        Me.txtNetto.Text = "0"
        Me.txtNetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label17.Location = New System.Drawing.Point(238, 710)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 15)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "Wynagrodzenie netto:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZaliczka
        '
        Me.lblZaliczka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZaliczka.Location = New System.Drawing.Point(349, 252)
        Me.lblZaliczka.Name = "lblZaliczka"
        Me.lblZaliczka.Size = New System.Drawing.Size(90, 15)
        Me.lblZaliczka.TabIndex = 70
        Me.lblZaliczka.Text = "0"
        Me.lblZaliczka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(156, 254)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(187, 13)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "Zaliczka na podatek dochodowy"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotneOdliczane
        '
        Me.lblZdrowotneOdliczane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneOdliczane.Location = New System.Drawing.Point(379, 229)
        Me.lblZdrowotneOdliczane.Name = "lblZdrowotneOdliczane"
        Me.lblZdrowotneOdliczane.Size = New System.Drawing.Size(60, 13)
        Me.lblZdrowotneOdliczane.TabIndex = 68
        Me.lblZdrowotneOdliczane.Text = "0,00"
        Me.lblZdrowotneOdliczane.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(154, 229)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(187, 13)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "Ubezpieczenie zdrowotne odliczane"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdbMiejscowy
        '
        Me.rdbMiejscowy.Checked = True
        Me.rdbMiejscowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbMiejscowy.Location = New System.Drawing.Point(133, 39)
        Me.rdbMiejscowy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbMiejscowy.Name = "rdbMiejscowy"
        Me.rdbMiejscowy.Size = New System.Drawing.Size(84, 17)
        Me.rdbMiejscowy.TabIndex = 19
        Me.rdbMiejscowy.TabStop = True
        Me.rdbMiejscowy.Text = "miejscowy"
        Me.rdbMiejscowy.UseVisualStyleBackColor = True
        '
        'rdbZamiejscowy
        '
        Me.rdbZamiejscowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbZamiejscowy.Location = New System.Drawing.Point(238, 39)
        Me.rdbZamiejscowy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbZamiejscowy.Name = "rdbZamiejscowy"
        Me.rdbZamiejscowy.Size = New System.Drawing.Size(84, 17)
        Me.rdbZamiejscowy.TabIndex = 20
        Me.rdbZamiejscowy.Text = "zamiejscowy"
        Me.rdbZamiejscowy.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(226, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 13)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Podatek dochodowy"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodatekDochodowy
        '
        Me.lblPodatekDochodowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodatekDochodowy.Location = New System.Drawing.Point(379, 179)
        Me.lblPodatekDochodowy.Name = "lblPodatekDochodowy"
        Me.lblPodatekDochodowy.Size = New System.Drawing.Size(60, 13)
        Me.lblPodatekDochodowy.TabIndex = 63
        Me.lblPodatekDochodowy.Text = "0,00"
        Me.lblPodatekDochodowy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(178, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(163, 13)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "Stawka podatku"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbKwotaZmniejszająca
        '
        Me.chbKwotaZmniejszająca.AutoSize = True
        Me.chbKwotaZmniejszająca.Checked = True
        Me.chbKwotaZmniejszająca.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbKwotaZmniejszająca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbKwotaZmniejszająca.Location = New System.Drawing.Point(452, 96)
        Me.chbKwotaZmniejszająca.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chbKwotaZmniejszająca.Name = "chbKwotaZmniejszająca"
        Me.chbKwotaZmniejszająca.Size = New System.Drawing.Size(49, 17)
        Me.chbKwotaZmniejszająca.TabIndex = 61
        Me.chbKwotaZmniejszająca.Text = "PIT2"
        Me.chbKwotaZmniejszająca.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(178, 98)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(163, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Kwota zmniejszająca podatek"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNettoToBrutto
        '
        Me.btnNettoToBrutto.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnNettoToBrutto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNettoToBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnNettoToBrutto.Location = New System.Drawing.Point(499, 704)
        Me.btnNettoToBrutto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNettoToBrutto.Name = "btnNettoToBrutto"
        Me.btnNettoToBrutto.Size = New System.Drawing.Size(116, 26)
        Me.btnNettoToBrutto.TabIndex = 59
        Me.btnNettoToBrutto.Text = "Netto do Brutto"
        Me.btnNettoToBrutto.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(178, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(163, 13)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Dochód"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmerytalne
        '
        Me.lblEmerytalne.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEmerytalne.Location = New System.Drawing.Point(358, 51)
        Me.lblEmerytalne.Name = "lblEmerytalne"
        Me.lblEmerytalne.Size = New System.Drawing.Size(60, 13)
        Me.lblEmerytalne.TabIndex = 4
        Me.lblEmerytalne.Text = "0,00"
        Me.lblEmerytalne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRentowe
        '
        Me.lblRentowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRentowe.Location = New System.Drawing.Point(358, 71)
        Me.lblRentowe.Name = "lblRentowe"
        Me.lblRentowe.Size = New System.Drawing.Size(60, 13)
        Me.lblRentowe.TabIndex = 6
        Me.lblRentowe.Text = "0,00"
        Me.lblRentowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(49, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(234, 13)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "Miesięczne koszty uzyskania przychodów (KUP)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChorobowe
        '
        Me.lblChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblChorobowe.Location = New System.Drawing.Point(382, 134)
        Me.lblChorobowe.Name = "lblChorobowe"
        Me.lblChorobowe.Size = New System.Drawing.Size(60, 13)
        Me.lblChorobowe.TabIndex = 7
        Me.lblChorobowe.Text = "0,00"
        Me.lblChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaSpolecznego
        '
        Me.lblSumaSpolecznego.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSpolecznego.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaSpolecznego.Location = New System.Drawing.Point(350, 154)
        Me.lblSumaSpolecznego.Name = "lblSumaSpolecznego"
        Me.lblSumaSpolecznego.Size = New System.Drawing.Size(92, 15)
        Me.lblSumaSpolecznego.TabIndex = 8
        Me.lblSumaSpolecznego.Text = "0,00"
        Me.lblSumaSpolecznego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDochód
        '
        Me.lblDochód.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDochód.Location = New System.Drawing.Point(379, 73)
        Me.lblDochód.Name = "lblDochód"
        Me.lblDochód.Size = New System.Drawing.Size(60, 13)
        Me.lblDochód.TabIndex = 58
        Me.lblDochód.Text = "0"
        Me.lblDochód.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(181, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(163, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Suma ubezpieczeń społecznych"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(154, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Ubezpieczenie chorobowe 2,45%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(157, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 13)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Ubezpieczenie rentowe 1,5%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(181, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Ubezpieczenie zdrowotne 9%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotne
        '
        Me.lblZdrowotne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotne.Location = New System.Drawing.Point(353, 41)
        Me.lblZdrowotne.Name = "lblZdrowotne"
        Me.lblZdrowotne.Size = New System.Drawing.Size(89, 15)
        Me.lblZdrowotne.TabIndex = 15
        Me.lblZdrowotne.Text = "0,00"
        Me.lblZdrowotne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnego
        '
        Me.lblPodstawaZdrowotnego.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaZdrowotnego.Location = New System.Drawing.Point(377, 20)
        Me.lblPodstawaZdrowotnego.Name = "lblPodstawaZdrowotnego"
        Me.lblPodstawaZdrowotnego.Size = New System.Drawing.Size(65, 13)
        Me.lblPodstawaZdrowotnego.TabIndex = 13
        Me.lblPodstawaZdrowotnego.Text = "0,00"
        Me.lblPodstawaZdrowotnego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(157, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 13)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Ubezpieczenie emerytalne 9,76%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBrutto
        '
        Me.txtBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrutto.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtBrutto.Location = New System.Drawing.Point(362, 22)
        Me.txtBrutto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBrutto.Name = "txtBrutto"
        Me.txtBrutto.Size = New System.Drawing.Size(97, 24)
        Me.txtBrutto.TabIndex = 0
        Me.txtBrutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(35, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(326, 15)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Wprowadź wartość wynagrodzenia brutto za b. m.:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPodstawChorobowych)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.lblProcent)
        Me.GroupBox1.Controls.Add(Me.lblChorobowe)
        Me.GroupBox1.Controls.Add(Me.lblSumaSpolecznego)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(17, 70)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(555, 176)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ubezpieczenia społeczne"
        '
        'lblPodstawChorobowych
        '
        Me.lblPodstawChorobowych.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawChorobowych.Location = New System.Drawing.Point(377, 115)
        Me.lblPodstawChorobowych.Name = "lblPodstawChorobowych"
        Me.lblPodstawChorobowych.Size = New System.Drawing.Size(65, 13)
        Me.lblPodstawChorobowych.TabIndex = 57
        Me.lblPodstawChorobowych.Text = "0,00"
        Me.lblPodstawChorobowych.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label52.Location = New System.Drawing.Point(106, 113)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(238, 13)
        Me.Label52.TabIndex = 58
        Me.Label52.Text = "Podstawa ubezpieczenia chorobowego"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProcent
        '
        Me.lblProcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProcent.Location = New System.Drawing.Point(448, 156)
        Me.lblProcent.Name = "lblProcent"
        Me.lblProcent.Size = New System.Drawing.Size(99, 13)
        Me.lblProcent.TabIndex = 56
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblPodstawER)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.chbOgraniczenie)
        Me.GroupBox5.Controls.Add(Me.lblOgraniczoneZdrRent1)
        Me.GroupBox5.Controls.Add(Me.lblRentowe)
        Me.GroupBox5.Controls.Add(Me.lblEmerytalne)
        Me.GroupBox5.Controls.Add(Me.lblOgraniczoneEmerytRent)
        Me.GroupBox5.Controls.Add(Me.chbEmerytalneRentowe)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Location = New System.Drawing.Point(24, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(520, 95)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        '
        'lblPodstawER
        '
        Me.lblPodstawER.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawER.Location = New System.Drawing.Point(353, 31)
        Me.lblPodstawER.Name = "lblPodstawER"
        Me.lblPodstawER.Size = New System.Drawing.Size(65, 13)
        Me.lblPodstawER.TabIndex = 85
        Me.lblPodstawER.Text = "0,00"
        Me.lblPodstawER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(157, 15)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(163, 33)
        Me.Label54.TabIndex = 86
        Me.Label54.Text = "Podstawa ubezpieczeń" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "emerytalno - rentowych"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbOgraniczenie
        '
        Me.chbOgraniczenie.AutoSize = True
        Me.chbOgraniczenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbOgraniczenie.Location = New System.Drawing.Point(12, 31)
        Me.chbOgraniczenie.Name = "chbOgraniczenie"
        Me.chbOgraniczenie.Size = New System.Drawing.Size(120, 17)
        Me.chbOgraniczenie.TabIndex = 84
        Me.chbOgraniczenie.Text = "Wylicz ograniczenie"
        Me.chbOgraniczenie.UseVisualStyleBackColor = True
        Me.chbOgraniczenie.Visible = False
        '
        'lblOgraniczoneZdrRent1
        '
        Me.lblOgraniczoneZdrRent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczoneZdrRent1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczoneZdrRent1.Location = New System.Drawing.Point(433, 51)
        Me.lblOgraniczoneZdrRent1.Name = "lblOgraniczoneZdrRent1"
        Me.lblOgraniczoneZdrRent1.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczoneZdrRent1.TabIndex = 83
        '
        'lblOgraniczoneEmerytRent
        '
        Me.lblOgraniczoneEmerytRent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczoneEmerytRent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczoneEmerytRent.Location = New System.Drawing.Point(433, 71)
        Me.lblOgraniczoneEmerytRent.Name = "lblOgraniczoneEmerytRent"
        Me.lblOgraniczoneEmerytRent.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczoneEmerytRent.TabIndex = 10
        '
        'chbEmerytalneRentowe
        '
        Me.chbEmerytalneRentowe.AutoSize = True
        Me.chbEmerytalneRentowe.Checked = True
        Me.chbEmerytalneRentowe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbEmerytalneRentowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbEmerytalneRentowe.Location = New System.Drawing.Point(12, 14)
        Me.chbEmerytalneRentowe.Name = "chbEmerytalneRentowe"
        Me.chbEmerytalneRentowe.Size = New System.Drawing.Size(47, 17)
        Me.chbEmerytalneRentowe.TabIndex = 9
        Me.chbEmerytalneRentowe.Text = "TAK"
        Me.chbEmerytalneRentowe.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblZdrowotneOgraniczone)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblZdrowotne)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnego)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(17, 250)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(555, 67)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ubezpieczenia zdrowotne"
        '
        'lblZdrowotneOgraniczone
        '
        Me.lblZdrowotneOgraniczone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneOgraniczone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZdrowotneOgraniczone.Location = New System.Drawing.Point(457, 43)
        Me.lblZdrowotneOgraniczone.Name = "lblZdrowotneOgraniczone"
        Me.lblZdrowotneOgraniczone.Size = New System.Drawing.Size(79, 13)
        Me.lblZdrowotneOgraniczone.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(151, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Podstawa ubezpieczenia zdrowotnego"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblPodatekOgraniczony)
        Me.GroupBox3.Controls.Add(Me.lblZdrowotneOdliczOgraniczone)
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Controls.Add(Me.lblPodatekHipotetyczny)
        Me.GroupBox3.Controls.Add(Me.lblKwotaZmniejszającaPodatek)
        Me.GroupBox3.Controls.Add(Me.lblDochód)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.chbKwotaZmniejszająca)
        Me.GroupBox3.Controls.Add(Me.lblZdrowotneOdliczane)
        Me.GroupBox3.Controls.Add(Me.lblPodatekDochodowy)
        Me.GroupBox3.Controls.Add(Me.lblZaliczka)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.GroupBox12)
        Me.GroupBox3.Controls.Add(Me.GroupBox15)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(20, 322)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(555, 278)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        '
        'lblPodatekOgraniczony
        '
        Me.lblPodatekOgraniczony.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodatekOgraniczony.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPodatekOgraniczony.Location = New System.Drawing.Point(451, 253)
        Me.lblPodatekOgraniczony.Name = "lblPodatekOgraniczony"
        Me.lblPodatekOgraniczony.Size = New System.Drawing.Size(79, 13)
        Me.lblPodatekOgraniczony.TabIndex = 77
        '
        'lblZdrowotneOdliczOgraniczone
        '
        Me.lblZdrowotneOdliczOgraniczone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneOdliczOgraniczone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZdrowotneOdliczOgraniczone.Location = New System.Drawing.Point(451, 228)
        Me.lblZdrowotneOdliczOgraniczone.Name = "lblZdrowotneOdliczOgraniczone"
        Me.lblZdrowotneOdliczOgraniczone.Size = New System.Drawing.Size(79, 13)
        Me.lblZdrowotneOdliczOgraniczone.TabIndex = 78
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdbStawka1775)
        Me.Panel2.Controls.Add(Me.rdbStawka17)
        Me.Panel2.Controls.Add(Me.rdbStawka32)
        Me.Panel2.Controls.Add(Me.rdbStawka18)
        Me.Panel2.Location = New System.Drawing.Point(372, 123)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(171, 46)
        Me.Panel2.TabIndex = 86
        '
        'rdbStawka1775
        '
        Me.rdbStawka1775.AutoSize = True
        Me.rdbStawka1775.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka1775.Location = New System.Drawing.Point(10, 6)
        Me.rdbStawka1775.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka1775.Name = "rdbStawka1775"
        Me.rdbStawka1775.Size = New System.Drawing.Size(60, 17)
        Me.rdbStawka1775.TabIndex = 31
        Me.rdbStawka1775.Text = "17,75%"
        Me.rdbStawka1775.UseVisualStyleBackColor = True
        '
        'rdbStawka17
        '
        Me.rdbStawka17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbStawka17.AutoSize = True
        Me.rdbStawka17.Checked = True
        Me.rdbStawka17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka17.Location = New System.Drawing.Point(80, 4)
        Me.rdbStawka17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka17.Name = "rdbStawka17"
        Me.rdbStawka17.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka17.TabIndex = 32
        Me.rdbStawka17.TabStop = True
        Me.rdbStawka17.Text = "17%"
        Me.rdbStawka17.UseVisualStyleBackColor = True
        '
        'lblPodatekHipotetyczny
        '
        Me.lblPodatekHipotetyczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodatekHipotetyczny.Location = New System.Drawing.Point(349, 202)
        Me.lblPodatekHipotetyczny.Name = "lblPodatekHipotetyczny"
        Me.lblPodatekHipotetyczny.Size = New System.Drawing.Size(90, 15)
        Me.lblPodatekHipotetyczny.TabIndex = 76
        Me.lblPodatekHipotetyczny.Text = "0"
        Me.lblPodatekHipotetyczny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPodatekHipotetyczny.Visible = False
        '
        'lblKwotaZmniejszającaPodatek
        '
        Me.lblKwotaZmniejszającaPodatek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKwotaZmniejszającaPodatek.Location = New System.Drawing.Point(379, 98)
        Me.lblKwotaZmniejszającaPodatek.Name = "lblKwotaZmniejszającaPodatek"
        Me.lblKwotaZmniejszającaPodatek.Size = New System.Drawing.Size(60, 13)
        Me.lblKwotaZmniejszającaPodatek.TabIndex = 73
        Me.lblKwotaZmniejszającaPodatek.Text = "0"
        Me.lblKwotaZmniejszającaPodatek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.rdbBrak)
        Me.GroupBox12.Controls.Add(Me.rdbZamiejscowy)
        Me.GroupBox12.Controls.Add(Me.rdbMiejscowy)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Controls.Add(Me.lblKUP)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(0, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(555, 66)
        Me.GroupBox12.TabIndex = 71
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Podatek dochodowy"
        '
        'rdbBrak
        '
        Me.rdbBrak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbBrak.Location = New System.Drawing.Point(28, 39)
        Me.rdbBrak.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbBrak.Name = "rdbBrak"
        Me.rdbBrak.Size = New System.Drawing.Size(84, 17)
        Me.rdbBrak.TabIndex = 57
        Me.rdbBrak.Text = "brak"
        Me.rdbBrak.UseVisualStyleBackColor = True
        '
        'lblKUP
        '
        Me.lblKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKUP.Location = New System.Drawing.Point(379, 41)
        Me.lblKUP.Name = "lblKUP"
        Me.lblKUP.Size = New System.Drawing.Size(60, 13)
        Me.lblKUP.TabIndex = 72
        Me.lblKUP.Text = "111,25"
        Me.lblKUP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.GroupBox16)
        Me.GroupBox15.Controls.Add(Me.chbPrzekroczenieLimitu)
        Me.GroupBox15.Controls.Add(Me.Label15)
        Me.GroupBox15.Controls.Add(Me.chb26Lat)
        Me.GroupBox15.Controls.Add(Me.lblHipotetyczny)
        Me.GroupBox15.Location = New System.Drawing.Point(0, 113)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(555, 112)
        Me.GroupBox15.TabIndex = 87
        Me.GroupBox15.TabStop = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label13)
        Me.GroupBox16.Location = New System.Drawing.Point(0, 1)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(555, 61)
        Me.GroupBox16.TabIndex = 86
        Me.GroupBox16.TabStop = False
        '
        'chbPrzekroczenieLimitu
        '
        Me.chbPrzekroczenieLimitu.AutoSize = True
        Me.chbPrzekroczenieLimitu.Enabled = False
        Me.chbPrzekroczenieLimitu.Location = New System.Drawing.Point(12, 65)
        Me.chbPrzekroczenieLimitu.Name = "chbPrzekroczenieLimitu"
        Me.chbPrzekroczenieLimitu.Size = New System.Drawing.Size(157, 17)
        Me.chbPrzekroczenieLimitu.TabIndex = 85
        Me.chbPrzekroczenieLimitu.Text = "Miesiąc przekroczenia limitu"
        Me.chbPrzekroczenieLimitu.UseVisualStyleBackColor = True
        '
        'chb26Lat
        '
        Me.chb26Lat.AutoSize = True
        Me.chb26Lat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chb26Lat.Location = New System.Drawing.Point(451, 64)
        Me.chb26Lat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chb26Lat.Name = "chb26Lat"
        Me.chb26Lat.Size = New System.Drawing.Size(90, 17)
        Me.chb26Lat.TabIndex = 74
        Me.chb26Lat.Text = "POW. 26LAT"
        Me.chb26Lat.UseVisualStyleBackColor = True
        '
        'lblHipotetyczny
        '
        Me.lblHipotetyczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHipotetyczny.Location = New System.Drawing.Point(74, 90)
        Me.lblHipotetyczny.Name = "lblHipotetyczny"
        Me.lblHipotetyczny.Size = New System.Drawing.Size(267, 13)
        Me.lblHipotetyczny.TabIndex = 75
        Me.lblHipotetyczny.Text = "Hipotetyczny podatek dochodowy"
        Me.lblHipotetyczny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHipotetyczny.Visible = False
        '
        'chbKUPNowe2019
        '
        Me.chbKUPNowe2019.AutoSize = True
        Me.chbKUPNowe2019.Checked = True
        Me.chbKUPNowe2019.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbKUPNowe2019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbKUPNowe2019.Location = New System.Drawing.Point(488, 54)
        Me.chbKUPNowe2019.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chbKUPNowe2019.Name = "chbKUPNowe2019"
        Me.chbKUPNowe2019.Size = New System.Drawing.Size(95, 17)
        Me.chbKUPNowe2019.TabIndex = 88
        Me.chbKUPNowe2019.Text = "od 01.10.2019"
        Me.chbKUPNowe2019.UseVisualStyleBackColor = True
        '
        'BtnZakończ
        '
        Me.BtnZakończ.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnZakończ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZakończ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtnZakończ.ForeColor = System.Drawing.Color.Black
        Me.BtnZakończ.Location = New System.Drawing.Point(631, 704)
        Me.BtnZakończ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnZakończ.Name = "BtnZakończ"
        Me.BtnZakończ.Size = New System.Drawing.Size(116, 26)
        Me.BtnZakończ.TabIndex = 49
        Me.BtnZakończ.Text = "Zakończ"
        Me.BtnZakończ.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox6)
        Me.GroupBox4.Controls.Add(Me.GroupBox7)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(17, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(554, 392)
        Me.GroupBox4.TabIndex = 81
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Narzut kosztów ZUS pracodawcy"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.lblPodstawaWypadkowaPracodawcy)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.lblWypadkoweTekst)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.nmrStopa)
        Me.GroupBox6.Controls.Add(Me.lblSumaSpołecznychPracod)
        Me.GroupBox6.Controls.Add(Me.lblWypadkowe)
        Me.GroupBox6.Controls.Add(Me.GroupBox14)
        Me.GroupBox6.Location = New System.Drawing.Point(52, 27)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(483, 208)
        Me.GroupBox6.TabIndex = 84
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ubezpieczenia społeczne"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(57, 69)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(163, 13)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "Ubezpieczenie emerytalne 9,76%"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWypadkowaPracodawcy
        '
        Me.lblPodstawaWypadkowaPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaWypadkowaPracodawcy.Location = New System.Drawing.Point(270, 126)
        Me.lblPodstawaWypadkowaPracodawcy.Name = "lblPodstawaWypadkowaPracodawcy"
        Me.lblPodstawaWypadkowaPracodawcy.Size = New System.Drawing.Size(65, 13)
        Me.lblPodstawaWypadkowaPracodawcy.TabIndex = 89
        Me.lblPodstawaWypadkowaPracodawcy.Text = "0,00"
        Me.lblPodstawaWypadkowaPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.Location = New System.Drawing.Point(22, 126)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(198, 13)
        Me.Label58.TabIndex = 90
        Me.Label58.Text = "Podstawa ubezpieczenia wypadkowego"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWypadkoweTekst
        '
        Me.lblWypadkoweTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWypadkoweTekst.Location = New System.Drawing.Point(30, 148)
        Me.lblWypadkoweTekst.Name = "lblWypadkoweTekst"
        Me.lblWypadkoweTekst.Size = New System.Drawing.Size(190, 13)
        Me.lblWypadkoweTekst.TabIndex = 82
        Me.lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe 1,80%"
        Me.lblWypadkoweTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(57, 182)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 13)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Suma ubezpieczeń społecznych"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.Location = New System.Drawing.Point(60, 35)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(160, 26)
        Me.Label56.TabIndex = 88
        Me.Label56.Text = "Podstawa ubezpieczeń" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "emerytalno - rentowych"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(57, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(163, 13)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "Ubezpieczenie rentowe 6,5%"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nmrStopa
        '
        Me.nmrStopa.BackColor = System.Drawing.SystemColors.Info
        Me.nmrStopa.DecimalPlaces = 2
        Me.nmrStopa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nmrStopa.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrStopa.Location = New System.Drawing.Point(347, 145)
        Me.nmrStopa.Maximum = New Decimal(New Integer() {72, 0, 0, 65536})
        Me.nmrStopa.Minimum = New Decimal(New Integer() {4, 0, 0, 65536})
        Me.nmrStopa.Name = "nmrStopa"
        Me.nmrStopa.Size = New System.Drawing.Size(49, 20)
        Me.nmrStopa.TabIndex = 84
        Me.nmrStopa.Value = New Decimal(New Integer() {167, 0, 0, 131072})
        '
        'lblSumaSpołecznychPracod
        '
        Me.lblSumaSpołecznychPracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSpołecznychPracod.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaSpołecznychPracod.Location = New System.Drawing.Point(238, 182)
        Me.lblSumaSpołecznychPracod.Name = "lblSumaSpołecznychPracod"
        Me.lblSumaSpołecznychPracod.Size = New System.Drawing.Size(97, 13)
        Me.lblSumaSpołecznychPracod.TabIndex = 82
        Me.lblSumaSpołecznychPracod.Text = "0,00"
        Me.lblSumaSpołecznychPracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWypadkowe
        '
        Me.lblWypadkowe.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblWypadkowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWypadkowe.Location = New System.Drawing.Point(238, 148)
        Me.lblWypadkowe.Name = "lblWypadkowe"
        Me.lblWypadkowe.Size = New System.Drawing.Size(97, 13)
        Me.lblWypadkowe.TabIndex = 82
        Me.lblWypadkowe.Text = "0,00"
        Me.lblWypadkowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.lblPodstawaERPracodawcy)
        Me.GroupBox14.Controls.Add(Me.lblEmerytalnePracod)
        Me.GroupBox14.Controls.Add(Me.lblRentowePracod)
        Me.GroupBox14.Controls.Add(Me.lblOgraniczone2)
        Me.GroupBox14.Controls.Add(Me.lblOgraniczone3)
        Me.GroupBox14.Location = New System.Drawing.Point(13, 20)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(450, 97)
        Me.GroupBox14.TabIndex = 91
        Me.GroupBox14.TabStop = False
        '
        'lblPodstawaERPracodawcy
        '
        Me.lblPodstawaERPracodawcy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaERPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaERPracodawcy.Location = New System.Drawing.Point(220, 28)
        Me.lblPodstawaERPracodawcy.Name = "lblPodstawaERPracodawcy"
        Me.lblPodstawaERPracodawcy.Size = New System.Drawing.Size(102, 13)
        Me.lblPodstawaERPracodawcy.TabIndex = 87
        Me.lblPodstawaERPracodawcy.Text = "0,00"
        Me.lblPodstawaERPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmerytalnePracod
        '
        Me.lblEmerytalnePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalnePracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEmerytalnePracod.Location = New System.Drawing.Point(225, 49)
        Me.lblEmerytalnePracod.Name = "lblEmerytalnePracod"
        Me.lblEmerytalnePracod.Size = New System.Drawing.Size(97, 13)
        Me.lblEmerytalnePracod.TabIndex = 82
        Me.lblEmerytalnePracod.Text = "0,00"
        Me.lblEmerytalnePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRentowePracod
        '
        Me.lblRentowePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRentowePracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRentowePracod.Location = New System.Drawing.Point(225, 70)
        Me.lblRentowePracod.Name = "lblRentowePracod"
        Me.lblRentowePracod.Size = New System.Drawing.Size(97, 13)
        Me.lblRentowePracod.TabIndex = 82
        Me.lblRentowePracod.Text = "0,00"
        Me.lblRentowePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczone2
        '
        Me.lblOgraniczone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczone2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczone2.Location = New System.Drawing.Point(328, 49)
        Me.lblOgraniczone2.Name = "lblOgraniczone2"
        Me.lblOgraniczone2.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczone2.TabIndex = 82
        '
        'lblOgraniczone3
        '
        Me.lblOgraniczone3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczone3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczone3.Location = New System.Drawing.Point(328, 70)
        Me.lblOgraniczone3.Name = "lblOgraniczone3"
        Me.lblOgraniczone3.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczone3.TabIndex = 82
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblPodstawaFunduszy)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.btnSprawdzFundusze)
        Me.GroupBox7.Controls.Add(Me.chbFundGwarŚwiadPrac)
        Me.GroupBox7.Controls.Add(Me.chbFunduszPracy)
        Me.GroupBox7.Controls.Add(Me.lblSumaFunduszy)
        Me.GroupBox7.Controls.Add(Me.lblFGŚP)
        Me.GroupBox7.Controls.Add(Me.lblFunduszPracy)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Location = New System.Drawing.Point(52, 244)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(483, 124)
        Me.GroupBox7.TabIndex = 85
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Fundusze"
        '
        'lblPodstawaFunduszy
        '
        Me.lblPodstawaFunduszy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaFunduszy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaFunduszy.Location = New System.Drawing.Point(238, 20)
        Me.lblPodstawaFunduszy.Name = "lblPodstawaFunduszy"
        Me.lblPodstawaFunduszy.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaFunduszy.TabIndex = 87
        Me.lblPodstawaFunduszy.Text = "0,00"
        Me.lblPodstawaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(57, 23)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(163, 13)
        Me.Label53.TabIndex = 88
        Me.Label53.Text = "Podstawa funduszy"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSprawdzFundusze
        '
        Me.btnSprawdzFundusze.Location = New System.Drawing.Point(400, 49)
        Me.btnSprawdzFundusze.Name = "btnSprawdzFundusze"
        Me.btnSprawdzFundusze.Size = New System.Drawing.Size(72, 23)
        Me.btnSprawdzFundusze.TabIndex = 86
        Me.btnSprawdzFundusze.Text = "Sprawdź"
        Me.btnSprawdzFundusze.UseVisualStyleBackColor = True
        '
        'chbFundGwarŚwiadPrac
        '
        Me.chbFundGwarŚwiadPrac.AutoSize = True
        Me.chbFundGwarŚwiadPrac.Checked = True
        Me.chbFundGwarŚwiadPrac.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbFundGwarŚwiadPrac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbFundGwarŚwiadPrac.Location = New System.Drawing.Point(347, 65)
        Me.chbFundGwarŚwiadPrac.Name = "chbFundGwarŚwiadPrac"
        Me.chbFundGwarŚwiadPrac.Size = New System.Drawing.Size(47, 17)
        Me.chbFundGwarŚwiadPrac.TabIndex = 85
        Me.chbFundGwarŚwiadPrac.Text = "TAK"
        Me.chbFundGwarŚwiadPrac.UseVisualStyleBackColor = True
        '
        'chbFunduszPracy
        '
        Me.chbFunduszPracy.AutoSize = True
        Me.chbFunduszPracy.Checked = True
        Me.chbFunduszPracy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbFunduszPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbFunduszPracy.Location = New System.Drawing.Point(347, 42)
        Me.chbFunduszPracy.Name = "chbFunduszPracy"
        Me.chbFunduszPracy.Size = New System.Drawing.Size(47, 17)
        Me.chbFunduszPracy.TabIndex = 84
        Me.chbFunduszPracy.Text = "TAK"
        Me.chbFunduszPracy.UseVisualStyleBackColor = True
        '
        'lblSumaFunduszy
        '
        Me.lblSumaFunduszy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaFunduszy.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaFunduszy.Location = New System.Drawing.Point(238, 100)
        Me.lblSumaFunduszy.Name = "lblSumaFunduszy"
        Me.lblSumaFunduszy.Size = New System.Drawing.Size(97, 13)
        Me.lblSumaFunduszy.TabIndex = 82
        Me.lblSumaFunduszy.Text = "0,00"
        Me.lblSumaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFGŚP
        '
        Me.lblFGŚP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFGŚP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFGŚP.Location = New System.Drawing.Point(238, 66)
        Me.lblFGŚP.Name = "lblFGŚP"
        Me.lblFGŚP.Size = New System.Drawing.Size(97, 13)
        Me.lblFGŚP.TabIndex = 82
        Me.lblFGŚP.Text = "0,00"
        Me.lblFGŚP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFunduszPracy
        '
        Me.lblFunduszPracy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFunduszPracy.Location = New System.Drawing.Point(238, 43)
        Me.lblFunduszPracy.Name = "lblFunduszPracy"
        Me.lblFunduszPracy.Size = New System.Drawing.Size(97, 13)
        Me.lblFunduszPracy.TabIndex = 82
        Me.lblFunduszPracy.Text = "0,00"
        Me.lblFunduszPracy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(57, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(163, 13)
        Me.Label26.TabIndex = 83
        Me.Label26.Text = "Suma funduszy"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(57, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(163, 13)
        Me.Label24.TabIndex = 82
        Me.Label24.Text = "Fundusz Pracy 2,45%"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(27, 69)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(193, 13)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Fundusz Gw. Św. Pracowniczych 0,1%"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabTab
        '
        Me.tabTab.Controls.Add(Me.tabPracownik)
        Me.tabTab.Controls.Add(Me.tabPracodawca)
        Me.tabTab.Controls.Add(Me.tabOgraniczenie)
        Me.tabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabTab.Location = New System.Drawing.Point(18, 50)
        Me.tabTab.Name = "tabTab"
        Me.tabTab.SelectedIndex = 0
        Me.tabTab.Size = New System.Drawing.Size(597, 636)
        Me.tabTab.TabIndex = 82
        '
        'tabPracownik
        '
        Me.tabPracownik.BackColor = System.Drawing.Color.Bisque
        Me.tabPracownik.Controls.Add(Me.chbKUPNowe2019)
        Me.tabPracownik.Controls.Add(Me.Label1)
        Me.tabPracownik.Controls.Add(Me.GroupBox2)
        Me.tabPracownik.Controls.Add(Me.txtBrutto)
        Me.tabPracownik.Controls.Add(Me.Label45)
        Me.tabPracownik.Controls.Add(Me.GroupBox3)
        Me.tabPracownik.Controls.Add(Me.cmbRok)
        Me.tabPracownik.Controls.Add(Me.GroupBox1)
        Me.tabPracownik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabPracownik.Location = New System.Drawing.Point(4, 24)
        Me.tabPracownik.Name = "tabPracownik"
        Me.tabPracownik.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPracownik.Size = New System.Drawing.Size(589, 608)
        Me.tabPracownik.TabIndex = 0
        Me.tabPracownik.Text = "Pracownik"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(499, 7)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(73, 15)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "Wybierz rok:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbRok
        '
        Me.cmbRok.AutoCompleteCustomSource.AddRange(New String() {"2012", "2013", "2014", "2015"})
        Me.cmbRok.FormattingEnabled = True
        Me.cmbRok.Items.AddRange(New Object() {"2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019"})
        Me.cmbRok.Location = New System.Drawing.Point(502, 24)
        Me.cmbRok.Name = "cmbRok"
        Me.cmbRok.Size = New System.Drawing.Size(70, 23)
        Me.cmbRok.TabIndex = 24
        Me.cmbRok.TabStop = False
        '
        'tabPracodawca
        '
        Me.tabPracodawca.BackColor = System.Drawing.Color.Bisque
        Me.tabPracodawca.Controls.Add(Me.GroupBox9)
        Me.tabPracodawca.Controls.Add(Me.GroupBox8)
        Me.tabPracodawca.Controls.Add(Me.GroupBox4)
        Me.tabPracodawca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabPracodawca.Location = New System.Drawing.Point(4, 24)
        Me.tabPracodawca.Name = "tabPracodawca"
        Me.tabPracodawca.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPracodawca.Size = New System.Drawing.Size(589, 608)
        Me.tabPracodawca.TabIndex = 1
        Me.tabPracodawca.Text = "Pracodawca"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblZUSRazem)
        Me.GroupBox9.Controls.Add(Me.lblFunduszeRazem)
        Me.GroupBox9.Controls.Add(Me.lblZdrowotneRazem)
        Me.GroupBox9.Controls.Add(Me.lblSpoleczneRazem)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(17, 435)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(261, 120)
        Me.GroupBox9.TabIndex = 83
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Składki ZUS razem"
        '
        'lblZUSRazem
        '
        Me.lblZUSRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZUSRazem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblZUSRazem.Location = New System.Drawing.Point(169, 94)
        Me.lblZUSRazem.Name = "lblZUSRazem"
        Me.lblZUSRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblZUSRazem.TabIndex = 90
        Me.lblZUSRazem.Text = "0,00"
        Me.lblZUSRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFunduszeRazem
        '
        Me.lblFunduszeRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszeRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFunduszeRazem.Location = New System.Drawing.Point(169, 72)
        Me.lblFunduszeRazem.Name = "lblFunduszeRazem"
        Me.lblFunduszeRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblFunduszeRazem.TabIndex = 89
        Me.lblFunduszeRazem.Text = "0,00"
        Me.lblFunduszeRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotneRazem
        '
        Me.lblZdrowotneRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblZdrowotneRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneRazem.Location = New System.Drawing.Point(169, 49)
        Me.lblZdrowotneRazem.Name = "lblZdrowotneRazem"
        Me.lblZdrowotneRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblZdrowotneRazem.TabIndex = 88
        Me.lblZdrowotneRazem.Text = "0,00"
        Me.lblZdrowotneRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSpoleczneRazem
        '
        Me.lblSpoleczneRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSpoleczneRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSpoleczneRazem.Location = New System.Drawing.Point(169, 26)
        Me.lblSpoleczneRazem.Name = "lblSpoleczneRazem"
        Me.lblSpoleczneRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblSpoleczneRazem.TabIndex = 87
        Me.lblSpoleczneRazem.Text = "0,00"
        Me.lblSpoleczneRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(24, 95)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(140, 13)
        Me.Label30.TabIndex = 86
        Me.Label30.Text = "Suma składek ZUS"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(24, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(140, 13)
        Me.Label29.TabIndex = 84
        Me.Label29.Text = "Fundusze"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(24, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(140, 13)
        Me.Label28.TabIndex = 84
        Me.Label28.Text = "Ubezpieczenia zdrowotne"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(24, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 13)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "Ubezpieczenia społeczne"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblKosztyRazem)
        Me.GroupBox8.Controls.Add(Me.lblNarzutRazem)
        Me.GroupBox8.Controls.Add(Me.lblBruttoRazem)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(310, 435)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(261, 120)
        Me.GroupBox8.TabIndex = 82
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Koszty pracodawcy razem"
        '
        'lblKosztyRazem
        '
        Me.lblKosztyRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKosztyRazem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKosztyRazem.Location = New System.Drawing.Point(164, 94)
        Me.lblKosztyRazem.Name = "lblKosztyRazem"
        Me.lblKosztyRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblKosztyRazem.TabIndex = 96
        Me.lblKosztyRazem.Text = "0,00"
        Me.lblKosztyRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNarzutRazem
        '
        Me.lblNarzutRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblNarzutRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNarzutRazem.Location = New System.Drawing.Point(164, 72)
        Me.lblNarzutRazem.Name = "lblNarzutRazem"
        Me.lblNarzutRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblNarzutRazem.TabIndex = 95
        Me.lblNarzutRazem.Text = "0,00"
        Me.lblNarzutRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBruttoRazem
        '
        Me.lblBruttoRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblBruttoRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBruttoRazem.Location = New System.Drawing.Point(164, 49)
        Me.lblBruttoRazem.Name = "lblBruttoRazem"
        Me.lblBruttoRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblBruttoRazem.TabIndex = 94
        Me.lblBruttoRazem.Text = "0,00"
        Me.lblBruttoRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(18, 95)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(140, 13)
        Me.Label38.TabIndex = 93
        Me.Label38.Text = "Suma kosztów pracodawcy"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(18, 72)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(140, 13)
        Me.Label39.TabIndex = 91
        Me.Label39.Text = "Narzut ZUS"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(18, 49)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(140, 13)
        Me.Label40.TabIndex = 92
        Me.Label40.Text = "Wynagrodzenie brutto"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabOgraniczenie
        '
        Me.tabOgraniczenie.BackColor = System.Drawing.Color.Bisque
        Me.tabOgraniczenie.Controls.Add(Me.lblAktywnyRok)
        Me.tabOgraniczenie.Controls.Add(Me.Label44)
        Me.tabOgraniczenie.Controls.Add(Me.Label51)
        Me.tabOgraniczenie.Controls.Add(Me.GroupBox11)
        Me.tabOgraniczenie.Controls.Add(Me.grpOświadczenie)
        Me.tabOgraniczenie.Controls.Add(Me.grpMiesiące)
        Me.tabOgraniczenie.Controls.Add(Me.lblLimitRoczny)
        Me.tabOgraniczenie.Controls.Add(Me.GroupBox10)
        Me.tabOgraniczenie.Controls.Add(Me.GroupBox13)
        Me.tabOgraniczenie.Location = New System.Drawing.Point(4, 24)
        Me.tabOgraniczenie.Name = "tabOgraniczenie"
        Me.tabOgraniczenie.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOgraniczenie.Size = New System.Drawing.Size(589, 608)
        Me.tabOgraniczenie.TabIndex = 2
        Me.tabOgraniczenie.Text = "Ograniczenie"
        '
        'lblAktywnyRok
        '
        Me.lblAktywnyRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblAktywnyRok.Location = New System.Drawing.Point(96, 21)
        Me.lblAktywnyRok.Name = "lblAktywnyRok"
        Me.lblAktywnyRok.Size = New System.Drawing.Size(50, 15)
        Me.lblAktywnyRok.TabIndex = 28
        Me.lblAktywnyRok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(22, 21)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 13)
        Me.Label44.TabIndex = 27
        Me.Label44.Text = "Wybrany rok:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(159, 21)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 13)
        Me.Label51.TabIndex = 26
        Me.Label51.Text = "Limit:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox11.Controls.Add(Me.lblPrzekroczenieRóżnica)
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.lblOgraniczenieMiesięczneTekst)
        Me.GroupBox11.Controls.Add(Me.lblLimit)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(17, 460)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(555, 83)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Wyliczenie ograniczenia poboru składek emerytalno - rentowych"
        '
        'lblPrzekroczenieRóżnica
        '
        Me.lblPrzekroczenieRóżnica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrzekroczenieRóżnica.Location = New System.Drawing.Point(456, 32)
        Me.lblPrzekroczenieRóżnica.Name = "lblPrzekroczenieRóżnica"
        Me.lblPrzekroczenieRóżnica.Size = New System.Drawing.Size(75, 15)
        Me.lblPrzekroczenieRóżnica.TabIndex = 5
        Me.lblPrzekroczenieRóżnica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(291, 32)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(164, 15)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "Limit przekroczony o kwotę:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczenieMiesięczneTekst
        '
        Me.lblOgraniczenieMiesięczneTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczenieMiesięczneTekst.Location = New System.Drawing.Point(6, 56)
        Me.lblOgraniczenieMiesięczneTekst.Name = "lblOgraniczenieMiesięczneTekst"
        Me.lblOgraniczenieMiesięczneTekst.Size = New System.Drawing.Size(449, 15)
        Me.lblOgraniczenieMiesięczneTekst.TabIndex = 3
        Me.lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"
        Me.lblOgraniczenieMiesięczneTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLimit
        '
        Me.lblLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLimit.Location = New System.Drawing.Point(456, 56)
        Me.lblLimit.Name = "lblLimit"
        Me.lblLimit.Size = New System.Drawing.Size(75, 15)
        Me.lblLimit.TabIndex = 0
        Me.lblLimit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpOświadczenie
        '
        Me.grpOświadczenie.Controls.Add(Me.Label50)
        Me.grpOświadczenie.Controls.Add(Me.Label47)
        Me.grpOświadczenie.Controls.Add(Me.txtPrzychódDrugiegoPracodawcy)
        Me.grpOświadczenie.Controls.Add(Me.txtSumaWszystkichPracodawców)
        Me.grpOświadczenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpOświadczenie.Location = New System.Drawing.Point(306, 96)
        Me.grpOświadczenie.Name = "grpOświadczenie"
        Me.grpOświadczenie.Size = New System.Drawing.Size(266, 345)
        Me.grpOświadczenie.TabIndex = 2
        Me.grpOświadczenie.TabStop = False
        Me.grpOświadczenie.Text = "Podaj wartości z oświadczenia"
        Me.grpOświadczenie.Visible = False
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(19, 124)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(145, 76)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Kwota oskładkowanego przychodu u drugiego pracodawcy uzyskanego w bieżącym miesią" &
    "cu wynosi:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(19, 32)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(145, 76)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "Suma oskładkowanych przychodów u wszystkich pracodawców ogółem od początku roku d" &
    "o zeszłego miesiąca wyniosła:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrzychódDrugiegoPracodawcy
        '
        Me.txtPrzychódDrugiegoPracodawcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrzychódDrugiegoPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzychódDrugiegoPracodawcy.Location = New System.Drawing.Point(170, 167)
        Me.txtPrzychódDrugiegoPracodawcy.MaxLength = 10
        Me.txtPrzychódDrugiegoPracodawcy.Name = "txtPrzychódDrugiegoPracodawcy"
        Me.txtPrzychódDrugiegoPracodawcy.Size = New System.Drawing.Size(74, 20)
        Me.txtPrzychódDrugiegoPracodawcy.TabIndex = 14
        Me.txtPrzychódDrugiegoPracodawcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrzychódDrugiegoPracodawcy.WordWrap = False
        '
        'txtSumaWszystkichPracodawców
        '
        Me.txtSumaWszystkichPracodawców.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSumaWszystkichPracodawców.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSumaWszystkichPracodawców.Location = New System.Drawing.Point(170, 83)
        Me.txtSumaWszystkichPracodawców.MaxLength = 10
        Me.txtSumaWszystkichPracodawców.Name = "txtSumaWszystkichPracodawców"
        Me.txtSumaWszystkichPracodawców.Size = New System.Drawing.Size(74, 20)
        Me.txtSumaWszystkichPracodawców.TabIndex = 13
        Me.txtSumaWszystkichPracodawców.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSumaWszystkichPracodawców.WordWrap = False
        '
        'grpMiesiące
        '
        Me.grpMiesiące.Controls.Add(Me.Label48)
        Me.grpMiesiące.Controls.Add(Me.lblSumaRoku)
        Me.grpMiesiące.Controls.Add(Me.Label46)
        Me.grpMiesiące.Controls.Add(Me.txtLuty)
        Me.grpMiesiące.Controls.Add(Me.txtMarzec)
        Me.grpMiesiące.Controls.Add(Me.txtKwiecień)
        Me.grpMiesiące.Controls.Add(Me.txtMaj)
        Me.grpMiesiące.Controls.Add(Me.txtCzerwiec)
        Me.grpMiesiące.Controls.Add(Me.txtLipiec)
        Me.grpMiesiące.Controls.Add(Me.txtSierpień)
        Me.grpMiesiące.Controls.Add(Me.txtWrzesień)
        Me.grpMiesiące.Controls.Add(Me.txtPaździernik)
        Me.grpMiesiące.Controls.Add(Me.txtListopad)
        Me.grpMiesiące.Controls.Add(Me.txtStyczeń)
        Me.grpMiesiące.Controls.Add(Me.Label43)
        Me.grpMiesiące.Controls.Add(Me.Label42)
        Me.grpMiesiące.Controls.Add(Me.Label41)
        Me.grpMiesiące.Controls.Add(Me.Label37)
        Me.grpMiesiące.Controls.Add(Me.Label36)
        Me.grpMiesiące.Controls.Add(Me.Label35)
        Me.grpMiesiące.Controls.Add(Me.Label34)
        Me.grpMiesiące.Controls.Add(Me.Label33)
        Me.grpMiesiące.Controls.Add(Me.Label32)
        Me.grpMiesiące.Controls.Add(Me.Label31)
        Me.grpMiesiące.Controls.Add(Me.Label22)
        Me.grpMiesiące.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpMiesiące.Location = New System.Drawing.Point(17, 96)
        Me.grpMiesiące.Name = "grpMiesiące"
        Me.grpMiesiące.Size = New System.Drawing.Size(266, 345)
        Me.grpMiesiące.TabIndex = 1
        Me.grpMiesiące.TabStop = False
        Me.grpMiesiące.Text = "Wynagrodzenia z poprzednich m-cy"
        Me.grpMiesiące.Visible = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label48.Location = New System.Drawing.Point(22, 21)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(211, 31)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "Wprowadź kwoty od stycznia do miesiąca poprzedniego"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSumaRoku
        '
        Me.lblSumaRoku.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaRoku.Location = New System.Drawing.Point(158, 318)
        Me.lblSumaRoku.Name = "lblSumaRoku"
        Me.lblSumaRoku.Size = New System.Drawing.Size(85, 16)
        Me.lblSumaRoku.TabIndex = 27
        Me.lblSumaRoku.Text = "0,00"
        Me.lblSumaRoku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(62, 320)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 13)
        Me.Label46.TabIndex = 26
        Me.Label46.Text = "Razem"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLuty
        '
        Me.txtLuty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLuty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLuty.Location = New System.Drawing.Point(169, 78)
        Me.txtLuty.MaxLength = 10
        Me.txtLuty.Name = "txtLuty"
        Me.txtLuty.Size = New System.Drawing.Size(74, 20)
        Me.txtLuty.TabIndex = 13
        Me.txtLuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarzec
        '
        Me.txtMarzec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMarzec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMarzec.Location = New System.Drawing.Point(169, 101)
        Me.txtMarzec.MaxLength = 10
        Me.txtMarzec.Name = "txtMarzec"
        Me.txtMarzec.Size = New System.Drawing.Size(74, 20)
        Me.txtMarzec.TabIndex = 14
        Me.txtMarzec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKwiecień
        '
        Me.txtKwiecień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKwiecień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKwiecień.Location = New System.Drawing.Point(169, 124)
        Me.txtKwiecień.MaxLength = 10
        Me.txtKwiecień.Name = "txtKwiecień"
        Me.txtKwiecień.Size = New System.Drawing.Size(74, 20)
        Me.txtKwiecień.TabIndex = 15
        Me.txtKwiecień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMaj
        '
        Me.txtMaj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMaj.Location = New System.Drawing.Point(169, 147)
        Me.txtMaj.MaxLength = 10
        Me.txtMaj.Name = "txtMaj"
        Me.txtMaj.Size = New System.Drawing.Size(74, 20)
        Me.txtMaj.TabIndex = 16
        Me.txtMaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCzerwiec
        '
        Me.txtCzerwiec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCzerwiec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCzerwiec.Location = New System.Drawing.Point(169, 170)
        Me.txtCzerwiec.MaxLength = 10
        Me.txtCzerwiec.Name = "txtCzerwiec"
        Me.txtCzerwiec.Size = New System.Drawing.Size(74, 20)
        Me.txtCzerwiec.TabIndex = 17
        Me.txtCzerwiec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLipiec
        '
        Me.txtLipiec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLipiec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLipiec.Location = New System.Drawing.Point(169, 193)
        Me.txtLipiec.MaxLength = 10
        Me.txtLipiec.Name = "txtLipiec"
        Me.txtLipiec.Size = New System.Drawing.Size(74, 20)
        Me.txtLipiec.TabIndex = 18
        Me.txtLipiec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSierpień
        '
        Me.txtSierpień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSierpień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSierpień.Location = New System.Drawing.Point(169, 216)
        Me.txtSierpień.MaxLength = 10
        Me.txtSierpień.Name = "txtSierpień"
        Me.txtSierpień.Size = New System.Drawing.Size(74, 20)
        Me.txtSierpień.TabIndex = 19
        Me.txtSierpień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWrzesień
        '
        Me.txtWrzesień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWrzesień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWrzesień.Location = New System.Drawing.Point(169, 239)
        Me.txtWrzesień.MaxLength = 10
        Me.txtWrzesień.Name = "txtWrzesień"
        Me.txtWrzesień.Size = New System.Drawing.Size(74, 20)
        Me.txtWrzesień.TabIndex = 20
        Me.txtWrzesień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPaździernik
        '
        Me.txtPaździernik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaździernik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPaździernik.Location = New System.Drawing.Point(169, 262)
        Me.txtPaździernik.MaxLength = 10
        Me.txtPaździernik.Name = "txtPaździernik"
        Me.txtPaździernik.Size = New System.Drawing.Size(74, 20)
        Me.txtPaździernik.TabIndex = 21
        Me.txtPaździernik.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtListopad
        '
        Me.txtListopad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtListopad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtListopad.Location = New System.Drawing.Point(169, 285)
        Me.txtListopad.MaxLength = 10
        Me.txtListopad.Name = "txtListopad"
        Me.txtListopad.Size = New System.Drawing.Size(74, 20)
        Me.txtListopad.TabIndex = 22
        Me.txtListopad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStyczeń
        '
        Me.txtStyczeń.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStyczeń.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStyczeń.Location = New System.Drawing.Point(169, 55)
        Me.txtStyczeń.MaxLength = 10
        Me.txtStyczeń.Name = "txtStyczeń"
        Me.txtStyczeń.Size = New System.Drawing.Size(74, 20)
        Me.txtStyczeń.TabIndex = 0
        Me.txtStyczeń.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStyczeń.WordWrap = False
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(83, 289)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 13)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "listopad"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(83, 266)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 13)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "październik"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(83, 243)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 13)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "wrzesień"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(83, 220)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(65, 13)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "sierpień"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(83, 197)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(65, 13)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "lipiec"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(83, 174)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 13)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "czerwiec"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(83, 151)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "maj"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(83, 128)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 13)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "kwiecień"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(83, 105)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "marzec"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(83, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "luty"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(83, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "styczeń"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLimitRoczny
        '
        Me.lblLimitRoczny.AutoSize = True
        Me.lblLimitRoczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLimitRoczny.Location = New System.Drawing.Point(204, 21)
        Me.lblLimitRoczny.Name = "lblLimitRoczny"
        Me.lblLimitRoczny.Size = New System.Drawing.Size(0, 13)
        Me.lblLimitRoczny.TabIndex = 2
        Me.lblLimitRoczny.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rdbPracaWielu)
        Me.GroupBox10.Controls.Add(Me.rdbPracaJedna)
        Me.GroupBox10.Location = New System.Drawing.Point(17, 42)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(555, 43)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'rdbPracaWielu
        '
        Me.rdbPracaWielu.AutoSize = True
        Me.rdbPracaWielu.Location = New System.Drawing.Point(311, 15)
        Me.rdbPracaWielu.Name = "rdbPracaWielu"
        Me.rdbPracaWielu.Size = New System.Drawing.Size(222, 19)
        Me.rdbPracaWielu.TabIndex = 1
        Me.rdbPracaWielu.TabStop = True
        Me.rdbPracaWielu.Text = "Pracownik złożył oświadczenie"
        Me.rdbPracaWielu.UseVisualStyleBackColor = True
        '
        'rdbPracaJedna
        '
        Me.rdbPracaJedna.AutoSize = True
        Me.rdbPracaJedna.Location = New System.Drawing.Point(13, 15)
        Me.rdbPracaJedna.Name = "rdbPracaJedna"
        Me.rdbPracaJedna.Size = New System.Drawing.Size(186, 19)
        Me.rdbPracaJedna.TabIndex = 0
        Me.rdbPracaJedna.TabStop = True
        Me.rdbPracaJedna.Text = "Praca tylko u pracodawcy"
        Me.rdbPracaJedna.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(17, 10)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(267, 29)
        Me.GroupBox13.TabIndex = 29
        Me.GroupBox13.TabStop = False
        '
        'btnNiepełnyMiesiąc
        '
        Me.btnNiepełnyMiesiąc.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnNiepełnyMiesiąc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNiepełnyMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnNiepełnyMiesiąc.Location = New System.Drawing.Point(18, 704)
        Me.btnNiepełnyMiesiąc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNiepełnyMiesiąc.Name = "btnNiepełnyMiesiąc"
        Me.btnNiepełnyMiesiąc.Size = New System.Drawing.Size(116, 26)
        Me.btnNiepełnyMiesiąc.TabIndex = 77
        Me.btnNiepełnyMiesiąc.Text = "Niepełny m-c"
        Me.btnNiepełnyMiesiąc.UseVisualStyleBackColor = False
        '
        'btnInneProdukty
        '
        Me.btnInneProdukty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnInneProdukty.Location = New System.Drawing.Point(10, 14)
        Me.btnInneProdukty.Name = "btnInneProdukty"
        Me.btnInneProdukty.Size = New System.Drawing.Size(116, 26)
        Me.btnInneProdukty.TabIndex = 83
        Me.btnInneProdukty.Text = "Inne produkty"
        Me.btnInneProdukty.UseVisualStyleBackColor = True
        '
        'btnWydruk
        '
        Me.btnWydruk.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnWydruk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWydruk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWydruk.ForeColor = System.Drawing.Color.Black
        Me.btnWydruk.Location = New System.Drawing.Point(631, 74)
        Me.btnWydruk.Name = "btnWydruk"
        Me.btnWydruk.Size = New System.Drawing.Size(116, 26)
        Me.btnWydruk.TabIndex = 84
        Me.btnWydruk.Text = "Wydruk LP"
        Me.btnWydruk.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.btnInneProdukty)
        Me.Panel1.Location = New System.Drawing.Point(621, 490)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(133, 100)
        Me.Panel1.TabIndex = 85
        '
        'frmKalkulatorWynagrodzeń
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(764, 747)
        Me.Controls.Add(Me.btnNiepełnyMiesiąc)
        Me.Controls.Add(Me.btnWydruk)
        Me.Controls.Add(Me.tabTab)
        Me.Controls.Add(Me.btnNettoToBrutto)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtNetto)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.BtnZakończ)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmKalkulatorWynagrodzeń"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalkulator wynagrodzeń"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.nmrStopa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.tabTab.ResumeLayout(False)
        Me.tabPracownik.ResumeLayout(False)
        Me.tabPracownik.PerformLayout()
        Me.tabPracodawca.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.tabOgraniczenie.ResumeLayout(False)
        Me.tabOgraniczenie.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.grpOświadczenie.ResumeLayout(False)
        Me.grpOświadczenie.PerformLayout()
        Me.grpMiesiące.ResumeLayout(False)
        Me.grpMiesiące.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
