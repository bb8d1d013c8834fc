Partial Class frmKalkulatorUmów
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKalkulatorUmów))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtNetto = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblZaliczka = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblZdrowotneOdliczane = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.rdbStawka1775 = New System.Windows.Forms.RadioButton()
        Me.rdbStawka32 = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rdb20 = New System.Windows.Forms.RadioButton()
        Me.rdb50 = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblPodatekDochodowy = New System.Windows.Forms.Label()
        Me.lblZdrowotne = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnego = New System.Windows.Forms.Label()
        Me.btnNettoToBrutto = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBrutto = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblZdrowotneInfo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblPodatekHipotetyczny = New System.Windows.Forms.Label()
        Me.lblZaliczkaInfo = New System.Windows.Forms.Label()
        Me.lblZdrowotneOdliczaneInfo = New System.Windows.Forms.Label()
        Me.chb26Lat = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdbStawka17 = New System.Windows.Forms.RadioButton()
        Me.rdbStawka18 = New System.Windows.Forms.RadioButton()
        Me.lblDochód = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chbLimitKup = New System.Windows.Forms.CheckBox()
        Me.lblRazemKup = New System.Windows.Forms.Label()
        Me.lblInfoKup = New System.Windows.Forms.Label()
        Me.lblSumaKupText = New System.Windows.Forms.Label()
        Me.lblSumaKUP = New System.Windows.Forms.Label()
        Me.lblWprowadzoneKup = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblKup = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.chbRyczałt = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnZakończ = New System.Windows.Forms.Button()
        Me.lblSumaSpolecznego = New System.Windows.Forms.Label()
        Me.lblChorobowe = New System.Windows.Forms.Label()
        Me.lblRentowe = New System.Windows.Forms.Label()
        Me.lblEmerytalne = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblOgraniczona1 = New System.Windows.Forms.Label()
        Me.lblOgraniczona4 = New System.Windows.Forms.Label()
        Me.lblPodstawaChoroba = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblPodstawaER = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblOgraniczona = New System.Windows.Forms.Label()
        Me.chbChorobowe = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblSpoleczneTakNie = New System.Windows.Forms.Label()
        Me.chbSpołeczne = New System.Windows.Forms.CheckBox()
        Me.lblZdrowotneTakNie = New System.Windows.Forms.Label()
        Me.chbZdrowotne = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnOpis = New System.Windows.Forms.Button()
        Me.TabTab = New System.Windows.Forms.TabControl()
        Me.tabZleceniobiorca = New System.Windows.Forms.TabPage()
        Me.tabZleceniodawca = New System.Windows.Forms.TabPage()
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
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblPodstawaWypadkowaPracodawcy = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblWypadkoweTekst = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblPodstawaERPracodawcy = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.nmrStopa = New System.Windows.Forms.NumericUpDown()
        Me.lblOgraniczone2 = New System.Windows.Forms.Label()
        Me.lblOgraniczone3 = New System.Windows.Forms.Label()
        Me.lblSumaSpołecznychPracod = New System.Windows.Forms.Label()
        Me.lblWypadkowe = New System.Windows.Forms.Label()
        Me.lblRentowePracod = New System.Windows.Forms.Label()
        Me.lblEmerytalnePracod = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.btnSprawdzFundusze = New System.Windows.Forms.Button()
        Me.lblPodstawaFunduszy = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.chbFundGwarŚwiadPrac = New System.Windows.Forms.CheckBox()
        Me.chbFunduszPracy = New System.Windows.Forms.CheckBox()
        Me.lblSumaFunduszy = New System.Windows.Forms.Label()
        Me.lblFGŚP = New System.Windows.Forms.Label()
        Me.lblFunduszPracy = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cmbRok = New System.Windows.Forms.ComboBox()
        Me.btnWydruk = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chbOd01102019 = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabTab.SuspendLayout()
        Me.tabZleceniobiorca.SuspendLayout()
        Me.tabZleceniodawca.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.nmrStopa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(622, 368)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 110
        Me.PictureBox1.TabStop = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(137, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(481, 33)
        Me.Label19.TabIndex = 105
        Me.Label19.Text = "Kalkulator wynagrodzeń z umów cywilnoprawnych"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNetto
        '
        Me.txtNetto.Enabled = False
        Me.txtNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNetto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNetto.Location = New System.Drawing.Point(347, 679)
        Me.txtNetto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNetto.Name = "txtNetto"
        Me.txtNetto.Size = New System.Drawing.Size(97, 24)
        Me.txtNetto.TabIndex = 104
        Me.txtNetto.Text = "0"
        Me.txtNetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label17.Location = New System.Drawing.Point(198, 684)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 15)
        Me.Label17.TabIndex = 103
        Me.Label17.Text = "Wynagrodzenie netto:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZaliczka
        '
        Me.lblZaliczka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZaliczka.Location = New System.Drawing.Point(256, 268)
        Me.lblZaliczka.Name = "lblZaliczka"
        Me.lblZaliczka.Size = New System.Drawing.Size(99, 14)
        Me.lblZaliczka.TabIndex = 102
        Me.lblZaliczka.Text = "0"
        Me.lblZaliczka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(57, 269)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(187, 13)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "Zaliczka na podatek dochodowy"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotneOdliczane
        '
        Me.lblZdrowotneOdliczane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneOdliczane.Location = New System.Drawing.Point(258, 244)
        Me.lblZdrowotneOdliczane.Name = "lblZdrowotneOdliczane"
        Me.lblZdrowotneOdliczane.Size = New System.Drawing.Size(97, 13)
        Me.lblZdrowotneOdliczane.TabIndex = 100
        Me.lblZdrowotneOdliczane.Text = "0,00"
        Me.lblZdrowotneOdliczane.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(57, 244)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(187, 13)
        Me.Label14.TabIndex = 99
        Me.Label14.Text = "Ubezpieczenie zdrowotne odliczane"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdbStawka1775
        '
        Me.rdbStawka1775.AutoSize = True
        Me.rdbStawka1775.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka1775.Location = New System.Drawing.Point(3, 4)
        Me.rdbStawka1775.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka1775.Name = "rdbStawka1775"
        Me.rdbStawka1775.Size = New System.Drawing.Size(60, 17)
        Me.rdbStawka1775.TabIndex = 29
        Me.rdbStawka1775.Text = "17,75%"
        Me.rdbStawka1775.UseVisualStyleBackColor = True
        '
        'rdbStawka32
        '
        Me.rdbStawka32.AutoSize = True
        Me.rdbStawka32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka32.Location = New System.Drawing.Point(65, 29)
        Me.rdbStawka32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka32.Name = "rdbStawka32"
        Me.rdbStawka32.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka32.TabIndex = 30
        Me.rdbStawka32.Text = "32%"
        Me.rdbStawka32.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.rdb20)
        Me.FlowLayoutPanel1.Controls.Add(Me.rdb50)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(200, 14)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(103, 25)
        Me.FlowLayoutPanel1.TabIndex = 97
        '
        'rdb20
        '
        Me.rdb20.AutoSize = True
        Me.rdb20.Checked = True
        Me.rdb20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdb20.Location = New System.Drawing.Point(3, 4)
        Me.rdb20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdb20.Name = "rdb20"
        Me.rdb20.Size = New System.Drawing.Size(45, 17)
        Me.rdb20.TabIndex = 19
        Me.rdb20.TabStop = True
        Me.rdb20.Text = "20%"
        Me.rdb20.UseVisualStyleBackColor = True
        '
        'rdb50
        '
        Me.rdb50.AutoSize = True
        Me.rdb50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdb50.Location = New System.Drawing.Point(54, 4)
        Me.rdb50.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdb50.Name = "rdb50"
        Me.rdb50.Size = New System.Drawing.Size(45, 17)
        Me.rdb50.TabIndex = 20
        Me.rdb50.Text = "50%"
        Me.rdb50.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(81, 198)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(163, 13)
        Me.Label15.TabIndex = 96
        Me.Label15.Text = "Podatek dochodowy"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodatekDochodowy
        '
        Me.lblPodatekDochodowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodatekDochodowy.Location = New System.Drawing.Point(258, 198)
        Me.lblPodatekDochodowy.Name = "lblPodatekDochodowy"
        Me.lblPodatekDochodowy.Size = New System.Drawing.Size(97, 13)
        Me.lblPodatekDochodowy.TabIndex = 95
        Me.lblPodatekDochodowy.Text = "0,00"
        Me.lblPodatekDochodowy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotne
        '
        Me.lblZdrowotne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotne.Location = New System.Drawing.Point(250, 41)
        Me.lblZdrowotne.Name = "lblZdrowotne"
        Me.lblZdrowotne.Size = New System.Drawing.Size(105, 20)
        Me.lblZdrowotne.TabIndex = 15
        Me.lblZdrowotne.Text = "0,00"
        Me.lblZdrowotne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnego
        '
        Me.lblPodstawaZdrowotnego.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaZdrowotnego.Location = New System.Drawing.Point(258, 18)
        Me.lblPodstawaZdrowotnego.Name = "lblPodstawaZdrowotnego"
        Me.lblPodstawaZdrowotnego.Size = New System.Drawing.Size(97, 20)
        Me.lblPodstawaZdrowotnego.TabIndex = 13
        Me.lblPodstawaZdrowotnego.Text = "0,00"
        Me.lblPodstawaZdrowotnego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNettoToBrutto
        '
        Me.btnNettoToBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnNettoToBrutto.Location = New System.Drawing.Point(468, 679)
        Me.btnNettoToBrutto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNettoToBrutto.Name = "btnNettoToBrutto"
        Me.btnNettoToBrutto.Size = New System.Drawing.Size(126, 24)
        Me.btnNettoToBrutto.TabIndex = 91
        Me.btnNettoToBrutto.Text = "Netto do Brutto"
        Me.btnNettoToBrutto.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(81, 122)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(163, 13)
        Me.Label11.TabIndex = 89
        Me.Label11.Text = "Dochód"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(81, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(163, 13)
        Me.Label10.TabIndex = 88
        Me.Label10.Text = "KUP"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(81, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 13)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Ubezpieczenie emerytalne 9,76%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBrutto
        '
        Me.txtBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrutto.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtBrutto.Location = New System.Drawing.Point(347, 52)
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
        Me.Label1.Location = New System.Drawing.Point(72, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(271, 15)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Wprowadź wartość wynagrodzenia brutto:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblZdrowotneInfo)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblZdrowotne)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnego)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(58, 178)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(491, 68)
        Me.GroupBox2.TabIndex = 107
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ubezpieczenia zdrowotne"
        '
        'lblZdrowotneInfo
        '
        Me.lblZdrowotneInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZdrowotneInfo.Location = New System.Drawing.Point(364, 46)
        Me.lblZdrowotneInfo.Name = "lblZdrowotneInfo"
        Me.lblZdrowotneInfo.Size = New System.Drawing.Size(79, 13)
        Me.lblZdrowotneInfo.TabIndex = 96
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(51, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Podstawa ubezpieczenia zdrowotnego"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(81, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Ubezpieczenie zdrowotne 9%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.lblPodatekHipotetyczny)
        Me.GroupBox3.Controls.Add(Me.lblZaliczkaInfo)
        Me.GroupBox3.Controls.Add(Me.lblZdrowotneOdliczaneInfo)
        Me.GroupBox3.Controls.Add(Me.chb26Lat)
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.lblDochód)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.lblPodatekDochodowy)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.lblZaliczka)
        Me.GroupBox3.Controls.Add(Me.lblZdrowotneOdliczane)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Controls.Add(Me.GroupBox13)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(58, 249)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(491, 290)
        Me.GroupBox3.TabIndex = 108
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Podatek dochodowy"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(81, 221)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(163, 13)
        Me.Label24.TabIndex = 125
        Me.Label24.Text = "Podatek hipotetyczny"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodatekHipotetyczny
        '
        Me.lblPodatekHipotetyczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodatekHipotetyczny.Location = New System.Drawing.Point(258, 221)
        Me.lblPodatekHipotetyczny.Name = "lblPodatekHipotetyczny"
        Me.lblPodatekHipotetyczny.Size = New System.Drawing.Size(97, 13)
        Me.lblPodatekHipotetyczny.TabIndex = 124
        Me.lblPodatekHipotetyczny.Text = "0,00"
        Me.lblPodatekHipotetyczny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZaliczkaInfo
        '
        Me.lblZaliczkaInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZaliczkaInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZaliczkaInfo.Location = New System.Drawing.Point(364, 269)
        Me.lblZaliczkaInfo.Name = "lblZaliczkaInfo"
        Me.lblZaliczkaInfo.Size = New System.Drawing.Size(79, 13)
        Me.lblZaliczkaInfo.TabIndex = 123
        '
        'lblZdrowotneOdliczaneInfo
        '
        Me.lblZdrowotneOdliczaneInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneOdliczaneInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZdrowotneOdliczaneInfo.Location = New System.Drawing.Point(364, 244)
        Me.lblZdrowotneOdliczaneInfo.Name = "lblZdrowotneOdliczaneInfo"
        Me.lblZdrowotneOdliczaneInfo.Size = New System.Drawing.Size(79, 13)
        Me.lblZdrowotneOdliczaneInfo.TabIndex = 122
        '
        'chb26Lat
        '
        Me.chb26Lat.AutoSize = True
        Me.chb26Lat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chb26Lat.Location = New System.Drawing.Point(371, 195)
        Me.chb26Lat.Name = "chb26Lat"
        Me.chb26Lat.Size = New System.Drawing.Size(98, 19)
        Me.chb26Lat.TabIndex = 121
        Me.chb26Lat.Text = "POW. 26 LAT"
        Me.chb26Lat.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdbStawka1775)
        Me.Panel1.Controls.Add(Me.rdbStawka17)
        Me.Panel1.Controls.Add(Me.rdbStawka18)
        Me.Panel1.Controls.Add(Me.rdbStawka32)
        Me.Panel1.Location = New System.Drawing.Point(249, 141)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(113, 50)
        Me.Panel1.TabIndex = 119
        '
        'rdbStawka17
        '
        Me.rdbStawka17.AutoSize = True
        Me.rdbStawka17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka17.Location = New System.Drawing.Point(65, 4)
        Me.rdbStawka17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka17.Name = "rdbStawka17"
        Me.rdbStawka17.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka17.TabIndex = 32
        Me.rdbStawka17.Text = "17%"
        Me.rdbStawka17.UseVisualStyleBackColor = True
        '
        'rdbStawka18
        '
        Me.rdbStawka18.AutoSize = True
        Me.rdbStawka18.Checked = True
        Me.rdbStawka18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka18.Location = New System.Drawing.Point(3, 29)
        Me.rdbStawka18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka18.Name = "rdbStawka18"
        Me.rdbStawka18.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka18.TabIndex = 31
        Me.rdbStawka18.TabStop = True
        Me.rdbStawka18.Text = "18%"
        Me.rdbStawka18.UseVisualStyleBackColor = True
        '
        'lblDochód
        '
        Me.lblDochód.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDochód.Location = New System.Drawing.Point(258, 122)
        Me.lblDochód.Name = "lblDochód"
        Me.lblDochód.Size = New System.Drawing.Size(97, 13)
        Me.lblDochód.TabIndex = 90
        Me.lblDochód.Text = "0"
        Me.lblDochód.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chbLimitKup)
        Me.GroupBox7.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox7.Controls.Add(Me.lblRazemKup)
        Me.GroupBox7.Controls.Add(Me.lblInfoKup)
        Me.GroupBox7.Controls.Add(Me.lblSumaKupText)
        Me.GroupBox7.Controls.Add(Me.lblSumaKUP)
        Me.GroupBox7.Controls.Add(Me.lblWprowadzoneKup)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.lblKup)
        Me.GroupBox7.Location = New System.Drawing.Point(60, 20)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(425, 99)
        Me.GroupBox7.TabIndex = 118
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "KUP"
        '
        'chbLimitKup
        '
        Me.chbLimitKup.AutoSize = True
        Me.chbLimitKup.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chbLimitKup.Enabled = False
        Me.chbLimitKup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbLimitKup.Location = New System.Drawing.Point(311, 18)
        Me.chbLimitKup.Name = "chbLimitKup"
        Me.chbLimitKup.Size = New System.Drawing.Size(113, 19)
        Me.chbLimitKup.TabIndex = 116
        Me.chbLimitKup.Text = "LIMIT 50% KUP"
        Me.chbLimitKup.UseVisualStyleBackColor = True
        '
        'lblRazemKup
        '
        Me.lblRazemKup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRazemKup.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblRazemKup.Location = New System.Drawing.Point(198, 81)
        Me.lblRazemKup.Name = "lblRazemKup"
        Me.lblRazemKup.Size = New System.Drawing.Size(97, 13)
        Me.lblRazemKup.TabIndex = 118
        Me.lblRazemKup.Text = "0,00"
        Me.lblRazemKup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRazemKup.Visible = False
        '
        'lblInfoKup
        '
        Me.lblInfoKup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblInfoKup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInfoKup.Location = New System.Drawing.Point(308, 59)
        Me.lblInfoKup.Name = "lblInfoKup"
        Me.lblInfoKup.Size = New System.Drawing.Size(111, 19)
        Me.lblInfoKup.TabIndex = 117
        '
        'lblSumaKupText
        '
        Me.lblSumaKupText.AutoSize = True
        Me.lblSumaKupText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaKupText.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblSumaKupText.Location = New System.Drawing.Point(67, 81)
        Me.lblSumaKupText.Name = "lblSumaKupText"
        Me.lblSumaKupText.Size = New System.Drawing.Size(117, 13)
        Me.lblSumaKupText.TabIndex = 117
        Me.lblSumaKupText.Text = "Narastająco suma KUP"
        Me.lblSumaKupText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaKupText.Visible = False
        '
        'lblSumaKUP
        '
        Me.lblSumaKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaKUP.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblSumaKUP.Location = New System.Drawing.Point(198, 43)
        Me.lblSumaKUP.Name = "lblSumaKUP"
        Me.lblSumaKUP.Size = New System.Drawing.Size(97, 13)
        Me.lblSumaKUP.TabIndex = 105
        Me.lblSumaKUP.Text = "0,00"
        Me.lblSumaKUP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaKUP.Visible = False
        '
        'lblWprowadzoneKup
        '
        Me.lblWprowadzoneKup.AutoSize = True
        Me.lblWprowadzoneKup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWprowadzoneKup.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblWprowadzoneKup.Location = New System.Drawing.Point(73, 43)
        Me.lblWprowadzoneKup.Name = "lblWprowadzoneKup"
        Me.lblWprowadzoneKup.Size = New System.Drawing.Size(111, 13)
        Me.lblWprowadzoneKup.TabIndex = 104
        Me.lblWprowadzoneKup.Text = "Dotychczasowe  KUP"
        Me.lblWprowadzoneKup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblWprowadzoneKup.Visible = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(178, 19)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "KUP"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKup
        '
        Me.lblKup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKup.Location = New System.Drawing.Point(198, 62)
        Me.lblKup.Name = "lblKup"
        Me.lblKup.Size = New System.Drawing.Size(97, 13)
        Me.lblKup.TabIndex = 104
        Me.lblKup.Text = "0,00"
        Me.lblKup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.chbRyczałt)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Location = New System.Drawing.Point(60, 132)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(424, 61)
        Me.GroupBox13.TabIndex = 120
        Me.GroupBox13.TabStop = False
        '
        'chbRyczałt
        '
        Me.chbRyczałt.AutoSize = True
        Me.chbRyczałt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbRyczałt.Location = New System.Drawing.Point(311, 35)
        Me.chbRyczałt.Name = "chbRyczałt"
        Me.chbRyczałt.Size = New System.Drawing.Size(78, 19)
        Me.chbRyczałt.TabIndex = 105
        Me.chbRyczałt.Text = "RYCZAŁT"
        Me.chbRyczałt.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(21, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(163, 13)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "Stawka podatku"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(81, 143)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(163, 13)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Suma ubezpieczeń społecznych"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 13)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "Ubezpieczenie chorobowe 2,45%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(81, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 13)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Ubezpieczenie rentowe 1,5%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnZakończ
        '
        Me.BtnZakończ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtnZakończ.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.BtnZakończ.Location = New System.Drawing.Point(616, 170)
        Me.BtnZakończ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnZakończ.Name = "BtnZakończ"
        Me.BtnZakończ.Size = New System.Drawing.Size(126, 24)
        Me.BtnZakończ.TabIndex = 81
        Me.BtnZakończ.Text = "Zakończ"
        Me.BtnZakończ.UseVisualStyleBackColor = True
        '
        'lblSumaSpolecznego
        '
        Me.lblSumaSpolecznego.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSpolecznego.Location = New System.Drawing.Point(253, 142)
        Me.lblSumaSpolecznego.Name = "lblSumaSpolecznego"
        Me.lblSumaSpolecznego.Size = New System.Drawing.Size(102, 14)
        Me.lblSumaSpolecznego.TabIndex = 8
        Me.lblSumaSpolecznego.Text = "0,00"
        Me.lblSumaSpolecznego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChorobowe
        '
        Me.lblChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblChorobowe.Location = New System.Drawing.Point(258, 114)
        Me.lblChorobowe.Name = "lblChorobowe"
        Me.lblChorobowe.Size = New System.Drawing.Size(97, 13)
        Me.lblChorobowe.TabIndex = 7
        Me.lblChorobowe.Text = "0,00"
        Me.lblChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRentowe
        '
        Me.lblRentowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRentowe.Location = New System.Drawing.Point(258, 64)
        Me.lblRentowe.Name = "lblRentowe"
        Me.lblRentowe.Size = New System.Drawing.Size(97, 13)
        Me.lblRentowe.TabIndex = 6
        Me.lblRentowe.Text = "0,00"
        Me.lblRentowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmerytalne
        '
        Me.lblEmerytalne.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEmerytalne.Location = New System.Drawing.Point(258, 43)
        Me.lblEmerytalne.Name = "lblEmerytalne"
        Me.lblEmerytalne.Size = New System.Drawing.Size(97, 13)
        Me.lblEmerytalne.TabIndex = 4
        Me.lblEmerytalne.Text = "0,00"
        Me.lblEmerytalne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblOgraniczona1)
        Me.GroupBox1.Controls.Add(Me.lblOgraniczona4)
        Me.GroupBox1.Controls.Add(Me.lblPodstawaChoroba)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.lblPodstawaER)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.lblEmerytalne)
        Me.GroupBox1.Controls.Add(Me.lblRentowe)
        Me.GroupBox1.Controls.Add(Me.lblChorobowe)
        Me.GroupBox1.Controls.Add(Me.lblSumaSpolecznego)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(58, 9)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(491, 163)
        Me.GroupBox1.TabIndex = 106
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ubezpieczenia społeczne"
        '
        'lblOgraniczona1
        '
        Me.lblOgraniczona1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczona1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczona1.Location = New System.Drawing.Point(364, 42)
        Me.lblOgraniczona1.Name = "lblOgraniczona1"
        Me.lblOgraniczona1.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczona1.TabIndex = 94
        '
        'lblOgraniczona4
        '
        Me.lblOgraniczona4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczona4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczona4.Location = New System.Drawing.Point(364, 63)
        Me.lblOgraniczona4.Name = "lblOgraniczona4"
        Me.lblOgraniczona4.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczona4.TabIndex = 95
        '
        'lblPodstawaChoroba
        '
        Me.lblPodstawaChoroba.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaChoroba.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaChoroba.Location = New System.Drawing.Point(258, 93)
        Me.lblPodstawaChoroba.Name = "lblPodstawaChoroba"
        Me.lblPodstawaChoroba.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaChoroba.TabIndex = 91
        Me.lblPodstawaChoroba.Text = "0,00"
        Me.lblPodstawaChoroba.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(81, 93)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(163, 13)
        Me.Label35.TabIndex = 92
        Me.Label35.Text = "Podstawa chorobowa"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaER
        '
        Me.lblPodstawaER.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaER.Location = New System.Drawing.Point(258, 22)
        Me.lblPodstawaER.Name = "lblPodstawaER"
        Me.lblPodstawaER.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaER.TabIndex = 89
        Me.lblPodstawaER.Text = "0,00"
        Me.lblPodstawaER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(81, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(163, 13)
        Me.Label33.TabIndex = 90
        Me.Label33.Text = "Podstawa emerytalno - rentowa"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblOgraniczona)
        Me.GroupBox5.Controls.Add(Me.chbChorobowe)
        Me.GroupBox5.Location = New System.Drawing.Point(60, 78)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(425, 58)
        Me.GroupBox5.TabIndex = 93
        Me.GroupBox5.TabStop = False
        '
        'lblOgraniczona
        '
        Me.lblOgraniczona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczona.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczona.Location = New System.Drawing.Point(304, 15)
        Me.lblOgraniczona.Name = "lblOgraniczona"
        Me.lblOgraniczona.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczona.TabIndex = 96
        '
        'chbChorobowe
        '
        Me.chbChorobowe.AutoSize = True
        Me.chbChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbChorobowe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chbChorobowe.Location = New System.Drawing.Point(311, 35)
        Me.chbChorobowe.Name = "chbChorobowe"
        Me.chbChorobowe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chbChorobowe.Size = New System.Drawing.Size(44, 17)
        Me.chbChorobowe.TabIndex = 88
        Me.chbChorobowe.Text = "NIE"
        Me.chbChorobowe.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblSpoleczneTakNie)
        Me.GroupBox4.Controls.Add(Me.chbSpołeczne)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(40, 163)
        Me.GroupBox4.TabIndex = 113
        Me.GroupBox4.TabStop = False
        '
        'lblSpoleczneTakNie
        '
        Me.lblSpoleczneTakNie.Location = New System.Drawing.Point(6, 39)
        Me.lblSpoleczneTakNie.Name = "lblSpoleczneTakNie"
        Me.lblSpoleczneTakNie.Size = New System.Drawing.Size(28, 13)
        Me.lblSpoleczneTakNie.TabIndex = 1
        Me.lblSpoleczneTakNie.Text = "TAK"
        Me.lblSpoleczneTakNie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chbSpołeczne
        '
        Me.chbSpołeczne.AutoSize = True
        Me.chbSpołeczne.Checked = True
        Me.chbSpołeczne.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSpołeczne.Location = New System.Drawing.Point(13, 18)
        Me.chbSpołeczne.Name = "chbSpołeczne"
        Me.chbSpołeczne.Size = New System.Drawing.Size(15, 14)
        Me.chbSpołeczne.TabIndex = 0
        Me.chbSpołeczne.UseVisualStyleBackColor = True
        '
        'lblZdrowotneTakNie
        '
        Me.lblZdrowotneTakNie.Location = New System.Drawing.Point(6, 39)
        Me.lblZdrowotneTakNie.Name = "lblZdrowotneTakNie"
        Me.lblZdrowotneTakNie.Size = New System.Drawing.Size(28, 13)
        Me.lblZdrowotneTakNie.TabIndex = 1
        Me.lblZdrowotneTakNie.Text = "TAK"
        Me.lblZdrowotneTakNie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chbZdrowotne
        '
        Me.chbZdrowotne.AutoSize = True
        Me.chbZdrowotne.Checked = True
        Me.chbZdrowotne.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbZdrowotne.Location = New System.Drawing.Point(13, 18)
        Me.chbZdrowotne.Name = "chbZdrowotne"
        Me.chbZdrowotne.Size = New System.Drawing.Size(15, 14)
        Me.chbZdrowotne.TabIndex = 0
        Me.chbZdrowotne.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblZdrowotneTakNie)
        Me.GroupBox6.Controls.Add(Me.chbZdrowotne)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 178)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(40, 68)
        Me.GroupBox6.TabIndex = 115
        Me.GroupBox6.TabStop = False
        '
        'btnOpis
        '
        Me.btnOpis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOpis.Location = New System.Drawing.Point(616, 646)
        Me.btnOpis.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOpis.Name = "btnOpis"
        Me.btnOpis.Size = New System.Drawing.Size(126, 24)
        Me.btnOpis.TabIndex = 116
        Me.btnOpis.Text = "Inne programy"
        Me.btnOpis.UseVisualStyleBackColor = True
        '
        'TabTab
        '
        Me.TabTab.Controls.Add(Me.tabZleceniobiorca)
        Me.TabTab.Controls.Add(Me.tabZleceniodawca)
        Me.TabTab.Location = New System.Drawing.Point(27, 97)
        Me.TabTab.Multiline = True
        Me.TabTab.Name = "TabTab"
        Me.TabTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabTab.SelectedIndex = 0
        Me.TabTab.Size = New System.Drawing.Size(569, 573)
        Me.TabTab.TabIndex = 117
        '
        'tabZleceniobiorca
        '
        Me.tabZleceniobiorca.BackColor = System.Drawing.Color.Bisque
        Me.tabZleceniobiorca.Controls.Add(Me.GroupBox1)
        Me.tabZleceniobiorca.Controls.Add(Me.GroupBox6)
        Me.tabZleceniobiorca.Controls.Add(Me.GroupBox3)
        Me.tabZleceniobiorca.Controls.Add(Me.GroupBox4)
        Me.tabZleceniobiorca.Controls.Add(Me.GroupBox2)
        Me.tabZleceniobiorca.Location = New System.Drawing.Point(4, 22)
        Me.tabZleceniobiorca.Name = "tabZleceniobiorca"
        Me.tabZleceniobiorca.Padding = New System.Windows.Forms.Padding(3)
        Me.tabZleceniobiorca.Size = New System.Drawing.Size(561, 547)
        Me.tabZleceniobiorca.TabIndex = 0
        Me.tabZleceniobiorca.Text = "Zleceniobiorca"
        '
        'tabZleceniodawca
        '
        Me.tabZleceniodawca.BackColor = System.Drawing.Color.Bisque
        Me.tabZleceniodawca.Controls.Add(Me.GroupBox9)
        Me.tabZleceniodawca.Controls.Add(Me.GroupBox8)
        Me.tabZleceniodawca.Controls.Add(Me.GroupBox10)
        Me.tabZleceniodawca.Location = New System.Drawing.Point(4, 22)
        Me.tabZleceniodawca.Name = "tabZleceniodawca"
        Me.tabZleceniodawca.Padding = New System.Windows.Forms.Padding(3)
        Me.tabZleceniodawca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabZleceniodawca.Size = New System.Drawing.Size(561, 547)
        Me.tabZleceniodawca.TabIndex = 1
        Me.tabZleceniodawca.Text = "Zleceniodawca"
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
        Me.GroupBox9.Location = New System.Drawing.Point(14, 354)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(258, 120)
        Me.GroupBox9.TabIndex = 86
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Składki ZUS razem"
        '
        'lblZUSRazem
        '
        Me.lblZUSRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZUSRazem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblZUSRazem.Location = New System.Drawing.Point(166, 95)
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
        Me.lblFunduszeRazem.Location = New System.Drawing.Point(166, 72)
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
        Me.lblZdrowotneRazem.Location = New System.Drawing.Point(166, 49)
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
        Me.lblSpoleczneRazem.Location = New System.Drawing.Point(166, 26)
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
        Me.GroupBox8.Location = New System.Drawing.Point(284, 354)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(261, 120)
        Me.GroupBox8.TabIndex = 85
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
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(14, 15)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(531, 324)
        Me.GroupBox10.TabIndex = 84
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Narzut kosztów ZUS pracodawcy"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblPodstawaWypadkowaPracodawcy)
        Me.GroupBox11.Controls.Add(Me.Label36)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.lblWypadkoweTekst)
        Me.GroupBox11.Controls.Add(Me.Label20)
        Me.GroupBox11.Controls.Add(Me.lblPodstawaERPracodawcy)
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.Label23)
        Me.GroupBox11.Controls.Add(Me.nmrStopa)
        Me.GroupBox11.Controls.Add(Me.lblOgraniczone2)
        Me.GroupBox11.Controls.Add(Me.lblOgraniczone3)
        Me.GroupBox11.Controls.Add(Me.lblSumaSpołecznychPracod)
        Me.GroupBox11.Controls.Add(Me.lblWypadkowe)
        Me.GroupBox11.Controls.Add(Me.lblRentowePracod)
        Me.GroupBox11.Controls.Add(Me.lblEmerytalnePracod)
        Me.GroupBox11.Location = New System.Drawing.Point(25, 21)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(483, 164)
        Me.GroupBox11.TabIndex = 84
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Ubezpieczenia społeczne"
        '
        'lblPodstawaWypadkowaPracodawcy
        '
        Me.lblPodstawaWypadkowaPracodawcy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaWypadkowaPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaWypadkowaPracodawcy.Location = New System.Drawing.Point(238, 88)
        Me.lblPodstawaWypadkowaPracodawcy.Name = "lblPodstawaWypadkowaPracodawcy"
        Me.lblPodstawaWypadkowaPracodawcy.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaWypadkowaPracodawcy.TabIndex = 93
        Me.lblPodstawaWypadkowaPracodawcy.Text = "0,00"
        Me.lblPodstawaWypadkowaPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(55, 88)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(163, 13)
        Me.Label36.TabIndex = 94
        Me.Label36.Text = "Podstawa wypadkowa"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(57, 65)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(163, 13)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "Ubezpieczenie rentowe 6,5%"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWypadkoweTekst
        '
        Me.lblWypadkoweTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWypadkoweTekst.Location = New System.Drawing.Point(30, 111)
        Me.lblWypadkoweTekst.Name = "lblWypadkoweTekst"
        Me.lblWypadkoweTekst.Size = New System.Drawing.Size(190, 13)
        Me.lblWypadkoweTekst.TabIndex = 82
        Me.lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe 1,80%"
        Me.lblWypadkoweTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(55, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(163, 13)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "Ubezpieczenie emerytalne 9,76%"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaERPracodawcy
        '
        Me.lblPodstawaERPracodawcy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaERPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaERPracodawcy.Location = New System.Drawing.Point(238, 19)
        Me.lblPodstawaERPracodawcy.Name = "lblPodstawaERPracodawcy"
        Me.lblPodstawaERPracodawcy.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaERPracodawcy.TabIndex = 91
        Me.lblPodstawaERPracodawcy.Text = "0,00"
        Me.lblPodstawaERPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(55, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(163, 13)
        Me.Label31.TabIndex = 92
        Me.Label31.Text = "Podstawa emerytalno - rentowa"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(57, 141)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 13)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Suma ubezpieczeń społecznych"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nmrStopa
        '
        Me.nmrStopa.BackColor = System.Drawing.SystemColors.Info
        Me.nmrStopa.DecimalPlaces = 2
        Me.nmrStopa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nmrStopa.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrStopa.Location = New System.Drawing.Point(347, 107)
        Me.nmrStopa.Maximum = New Decimal(New Integer() {72, 0, 0, 65536})
        Me.nmrStopa.Minimum = New Decimal(New Integer() {4, 0, 0, 65536})
        Me.nmrStopa.Name = "nmrStopa"
        Me.nmrStopa.Size = New System.Drawing.Size(49, 20)
        Me.nmrStopa.TabIndex = 84
        Me.nmrStopa.Value = New Decimal(New Integer() {167, 0, 0, 131072})
        '
        'lblOgraniczone2
        '
        Me.lblOgraniczone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczone2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczone2.Location = New System.Drawing.Point(346, 41)
        Me.lblOgraniczone2.Name = "lblOgraniczone2"
        Me.lblOgraniczone2.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczone2.TabIndex = 82
        '
        'lblOgraniczone3
        '
        Me.lblOgraniczone3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczone3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczone3.Location = New System.Drawing.Point(346, 64)
        Me.lblOgraniczone3.Name = "lblOgraniczone3"
        Me.lblOgraniczone3.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczone3.TabIndex = 82
        '
        'lblSumaSpołecznychPracod
        '
        Me.lblSumaSpołecznychPracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSpołecznychPracod.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaSpołecznychPracod.Location = New System.Drawing.Point(238, 141)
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
        Me.lblWypadkowe.Location = New System.Drawing.Point(238, 111)
        Me.lblWypadkowe.Name = "lblWypadkowe"
        Me.lblWypadkowe.Size = New System.Drawing.Size(97, 13)
        Me.lblWypadkowe.TabIndex = 82
        Me.lblWypadkowe.Text = "0,00"
        Me.lblWypadkowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRentowePracod
        '
        Me.lblRentowePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRentowePracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRentowePracod.Location = New System.Drawing.Point(238, 65)
        Me.lblRentowePracod.Name = "lblRentowePracod"
        Me.lblRentowePracod.Size = New System.Drawing.Size(97, 13)
        Me.lblRentowePracod.TabIndex = 82
        Me.lblRentowePracod.Text = "0,00"
        Me.lblRentowePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmerytalnePracod
        '
        Me.lblEmerytalnePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalnePracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEmerytalnePracod.Location = New System.Drawing.Point(238, 42)
        Me.lblEmerytalnePracod.Name = "lblEmerytalnePracod"
        Me.lblEmerytalnePracod.Size = New System.Drawing.Size(97, 13)
        Me.lblEmerytalnePracod.TabIndex = 82
        Me.lblEmerytalnePracod.Text = "0,00"
        Me.lblEmerytalnePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.btnSprawdzFundusze)
        Me.GroupBox12.Controls.Add(Me.lblPodstawaFunduszy)
        Me.GroupBox12.Controls.Add(Me.Label32)
        Me.GroupBox12.Controls.Add(Me.chbFundGwarŚwiadPrac)
        Me.GroupBox12.Controls.Add(Me.chbFunduszPracy)
        Me.GroupBox12.Controls.Add(Me.lblSumaFunduszy)
        Me.GroupBox12.Controls.Add(Me.lblFGŚP)
        Me.GroupBox12.Controls.Add(Me.lblFunduszPracy)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.Label22)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Location = New System.Drawing.Point(25, 191)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(483, 121)
        Me.GroupBox12.TabIndex = 85
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Fundusze"
        '
        'btnSprawdzFundusze
        '
        Me.btnSprawdzFundusze.Location = New System.Drawing.Point(402, 48)
        Me.btnSprawdzFundusze.Name = "btnSprawdzFundusze"
        Me.btnSprawdzFundusze.Size = New System.Drawing.Size(72, 23)
        Me.btnSprawdzFundusze.TabIndex = 88
        Me.btnSprawdzFundusze.Text = "Sprawdź"
        Me.btnSprawdzFundusze.UseVisualStyleBackColor = True
        '
        'lblPodstawaFunduszy
        '
        Me.lblPodstawaFunduszy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaFunduszy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaFunduszy.Location = New System.Drawing.Point(238, 20)
        Me.lblPodstawaFunduszy.Name = "lblPodstawaFunduszy"
        Me.lblPodstawaFunduszy.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaFunduszy.TabIndex = 86
        Me.lblPodstawaFunduszy.Text = "0,00"
        Me.lblPodstawaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(57, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(163, 13)
        Me.Label32.TabIndex = 87
        Me.Label32.Text = "Podstawa funduszy"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbFundGwarŚwiadPrac
        '
        Me.chbFundGwarŚwiadPrac.AutoSize = True
        Me.chbFundGwarŚwiadPrac.Checked = True
        Me.chbFundGwarŚwiadPrac.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbFundGwarŚwiadPrac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbFundGwarŚwiadPrac.Location = New System.Drawing.Point(349, 63)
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
        Me.chbFunduszPracy.Location = New System.Drawing.Point(349, 40)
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
        Me.lblSumaFunduszy.Location = New System.Drawing.Point(238, 95)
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
        Me.lblFGŚP.Location = New System.Drawing.Point(238, 64)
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
        Me.lblFunduszPracy.Location = New System.Drawing.Point(238, 42)
        Me.lblFunduszPracy.Name = "lblFunduszPracy"
        Me.lblFunduszPracy.Size = New System.Drawing.Size(97, 13)
        Me.lblFunduszPracy.TabIndex = 82
        Me.lblFunduszPracy.Text = "0,00"
        Me.lblFunduszPracy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(55, 95)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(163, 13)
        Me.Label26.TabIndex = 83
        Me.Label26.Text = "Suma funduszy"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(57, 42)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(163, 13)
        Me.Label22.TabIndex = 82
        Me.Label22.Text = "Fundusz Pracy 2,45%"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(27, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(193, 13)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Fundusz Gw. Św. Pracowniczych 0,1%"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(521, 37)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(73, 15)
        Me.Label45.TabIndex = 119
        Me.Label45.Text = "Wybierz rok:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbRok
        '
        Me.cmbRok.AutoCompleteCustomSource.AddRange(New String() {"2012", "2013", "2014", "2015"})
        Me.cmbRok.FormattingEnabled = True
        Me.cmbRok.Items.AddRange(New Object() {"2014", "2015", "2016", "2017", "2018", "2019"})
        Me.cmbRok.Location = New System.Drawing.Point(522, 55)
        Me.cmbRok.Name = "cmbRok"
        Me.cmbRok.Size = New System.Drawing.Size(70, 21)
        Me.cmbRok.TabIndex = 118
        Me.cmbRok.TabStop = False
        '
        'btnWydruk
        '
        Me.btnWydruk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWydruk.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnWydruk.Location = New System.Drawing.Point(616, 119)
        Me.btnWydruk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnWydruk.Name = "btnWydruk"
        Me.btnWydruk.Size = New System.Drawing.Size(126, 24)
        Me.btnWydruk.TabIndex = 120
        Me.btnWydruk.Text = "Wydruk Rachunku"
        Me.btnWydruk.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label18.Location = New System.Drawing.Point(657, 686)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 123
        Me.Label18.Text = "2019  wer. 3.2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(648, 414)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 122
        Me.Label9.Text = "www.przyklad.example"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(626, 673)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 13)
        Me.Label8.TabIndex = 121
        Me.Label8.Text = "autor: Jan Nowak"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbOd01102019
        '
        Me.chbOd01102019.AutoSize = True
        Me.chbOd01102019.Checked = True
        Me.chbOd01102019.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbOd01102019.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbOd01102019.Location = New System.Drawing.Point(502, 82)
        Me.chbOd01102019.Name = "chbOd01102019"
        Me.chbOd01102019.Size = New System.Drawing.Size(109, 19)
        Me.chbOd01102019.TabIndex = 124
        Me.chbOd01102019.Text = "OD 01.10.2019"
        Me.chbOd01102019.UseVisualStyleBackColor = True
        '
        'frmKalkulatorUmów
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(763, 727)
        Me.Controls.Add(Me.chbOd01102019)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnWydruk)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.cmbRok)
        Me.Controls.Add(Me.btnOpis)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtNetto)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.btnNettoToBrutto)
        Me.Controls.Add(Me.txtBrutto)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnZakończ)
        Me.Controls.Add(Me.TabTab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmKalkulatorUmów"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalkulator wynagrodzeń z umów cywilnoprawnych"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabTab.ResumeLayout(False)
        Me.tabZleceniobiorca.ResumeLayout(False)
        Me.tabZleceniodawca.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.nmrStopa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
