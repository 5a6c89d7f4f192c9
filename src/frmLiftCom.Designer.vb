Partial Class frmLiftCom
    Inherits System.Windows.Forms.Form

    'Megjegyzés: a következő eljárás szükséges a Windows Form-tervezőhöz
    'A következő eljárás módosításához az a Windows Form-tervezőt használhatja.  
    'Ne a kódszerkesztőt használja a módosításhoz.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLiftCom))
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpFelügyeletiKözpont = New System.Windows.Forms.GroupBox()
        Me.grpNyitáskód = New System.Windows.Forms.GroupBox()
        Me.txbContactId = New System.Windows.Forms.TextBox()
        Me.butRogzites = New System.Windows.Forms.Button()
        Me.butMegse = New System.Windows.Forms.Button()
        Me.butBejegyzesTorlese = New System.Windows.Forms.Button()
        Me.radStatus = New System.Windows.Forms.RadioButton()
        Me.radVisszaall = New System.Windows.Forms.RadioButton()
        Me.radEsemeny = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txbUzenetkod = New System.Windows.Forms.TextBox()
        Me.butUjBejegyzes = New System.Windows.Forms.Button()
        Me.cmbContactId = New System.Windows.Forms.ComboBox()
        Me.GrpÜgyfélazonosító = New System.Windows.Forms.GroupBox()
        Me.txbÜgyfélazonosító = New System.Windows.Forms.TextBox()
        Me.GrpFelügyelet1 = New System.Windows.Forms.GroupBox()
        Me.txbFelügyeletszám_4 = New System.Windows.Forms.TextBox()
        Me.txbFelügyeletszám_3 = New System.Windows.Forms.TextBox()
        Me.txbFelügyeletszám_2 = New System.Windows.Forms.TextBox()
        Me.txbFelügyeletszám_1 = New System.Windows.Forms.TextBox()
        Me.txbFelügyeletszám_0 = New System.Windows.Forms.TextBox()
        Me.grpÉlőszavasÜzenet = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkTeszthívásKétCsengetéssel = New System.Windows.Forms.CheckBox()
        Me.txbTelefonszám_4 = New System.Windows.Forms.TextBox()
        Me.txbTelefonszám_3 = New System.Windows.Forms.TextBox()
        Me.txbTelefonszám_2 = New System.Windows.Forms.TextBox()
        Me.txbTelefonszám_1 = New System.Windows.Forms.TextBox()
        Me.txbTelefonszám_0 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lstContactId = New System.Windows.Forms.ListBox()
        Me.txbSmsszám_4 = New System.Windows.Forms.TextBox()
        Me.txbSmsszám_3 = New System.Windows.Forms.TextBox()
        Me.txbSmsszám_2 = New System.Windows.Forms.TextBox()
        Me.txbSmsszám_1 = New System.Windows.Forms.TextBox()
        Me.txbSmsszám_0 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txbSmsSzöveg = New System.Windows.Forms.TextBox()
        Me.grbIndítóBemenet = New System.Windows.Forms.GroupBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.butPolaritásLeállító_4 = New System.Windows.Forms.Button()
        Me.butPolaritás_3 = New System.Windows.Forms.Button()
        Me.butPolaritás_2 = New System.Windows.Forms.Button()
        Me.butPolaritás_1 = New System.Windows.Forms.Button()
        Me.butPolaritás_0 = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.radBemenetLeállító_4 = New System.Windows.Forms.RadioButton()
        Me.radBemenetEletjel_5 = New System.Windows.Forms.RadioButton()
        Me.radBemenet_0 = New System.Windows.Forms.RadioButton()
        Me.radBemenet_1 = New System.Windows.Forms.RadioButton()
        Me.radBemenet_2 = New System.Windows.Forms.RadioButton()
        Me.radBemenet_3 = New System.Windows.Forms.RadioButton()
        Me.grbÉletjel = New System.Windows.Forms.GroupBox()
        Me.txbCiklusidő = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkHíváskorlátozás_Bx = New System.Windows.Forms.CheckBox()
        Me.txbSajatszamx = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.NumSzövegIsmétlésszám = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txbSajatszam = New System.Windows.Forms.TextBox()
        Me.grbJelszó = New System.Windows.Forms.GroupBox()
        Me.txbJelszó = New System.Windows.Forms.TextBox()
        Me.chkHíváskorlátozás_E = New System.Windows.Forms.CheckBox()
        Me.chkHíváskorlátozás_T = New System.Windows.Forms.CheckBox()
        Me.chkHíváskorlátozás_B = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txbSmsÜzenetszám_4 = New System.Windows.Forms.TextBox()
        Me.txbSmsÜzenetszám_3 = New System.Windows.Forms.TextBox()
        Me.txbSmsÜzenetszám_2 = New System.Windows.Forms.TextBox()
        Me.txbSmsÜzenetszám_1 = New System.Windows.Forms.TextBox()
        Me.txbSmsÜzenetszám_0 = New System.Windows.Forms.TextBox()
        Me.chkHíváskorlátozás_S = New System.Windows.Forms.CheckBox()
        Me.grpSMS = New System.Windows.Forms.GroupBox()
        Me.GrbMikrofon = New System.Windows.Forms.GroupBox()
        Me.GrbÁlca = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GrbFix = New System.Windows.Forms.GroupBox()
        Me.ChkFix = New System.Windows.Forms.CheckBox()
        Me.GrbQuit = New System.Windows.Forms.GroupBox()
        Me.NumQuit = New System.Windows.Forms.NumericUpDown()
        Me.GrbOm = New System.Windows.Forms.GroupBox()
        Me.txbOm = New System.Windows.Forms.TextBox()
        Me.NumMikrofon = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GrbOtelszam = New System.Windows.Forms.GroupBox()
        Me.txbOtszam_4 = New System.Windows.Forms.TextBox()
        Me.txbOtszam_3 = New System.Windows.Forms.TextBox()
        Me.txbOtszam_2 = New System.Windows.Forms.TextBox()
        Me.txbOtszam_1 = New System.Windows.Forms.TextBox()
        Me.txbOtszam_0 = New System.Windows.Forms.TextBox()
        Me.GrbHangszoro = New System.Windows.Forms.GroupBox()
        Me.NumHangszoro = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numBeszélgetés = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.grbNyelv = New System.Windows.Forms.GroupBox()
        Me.cmbNyelv = New System.Windows.Forms.ComboBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.grpIdozites = New System.Windows.Forms.GroupBox()
        Me.txbReleidozites = New System.Windows.Forms.TextBox()
        Me.grpPreferalt = New System.Windows.Forms.GroupBox()
        Me.butKeres = New System.Windows.Forms.Button()
        Me.butPrefMegse = New System.Windows.Forms.Button()
        Me.butPrefRogzites = New System.Windows.Forms.Button()
        Me.butTelKeres = New System.Windows.Forms.Button()
        Me.butTelTorol = New System.Windows.Forms.Button()
        Me.butTelBeir = New System.Windows.Forms.Button()
        Me.txbPreferalt = New System.Windows.Forms.TextBox()
        Me.lstPreferalt = New System.Windows.Forms.ListBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.radReléPreferált = New System.Windows.Forms.RadioButton()
        Me.radReléRiasztó = New System.Windows.Forms.RadioButton()
        Me.radReléBeKi = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.SIMtörlés = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.butTérerőMérés = New System.Windows.Forms.Button()
        Me.txbFeszültség = New System.Windows.Forms.TextBox()
        Me.txbTérerő = New System.Windows.Forms.TextBox()
        Me.labFeszültség = New System.Windows.Forms.Label()
        Me.labTérerő = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GrpTelefonszámok = New System.Windows.Forms.GroupBox()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButNomtatás = New System.Windows.Forms.Button()
        Me.ButAlapbeállítás = New System.Windows.Forms.Button()
        Me.ButSegitseg = New System.Windows.Forms.Button()
        Me.ButFeltoltes = New System.Windows.Forms.Button()
        Me.ButLetoltes = New System.Windows.Forms.Button()
        Me.ButMentes = New System.Windows.Forms.Button()
        Me.ButMegnyitas = New System.Windows.Forms.Button()
        Me.tabAlap = New System.Windows.Forms.TabControl()
        Me.TapPage0 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.tbpEgyéb = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.tabEsemény = New System.Windows.Forms.TabPage()
        Me.lsvEseménynapló = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.sptSorosPort = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.grpFelügyeletiKözpont.SuspendLayout()
        Me.grpNyitáskód.SuspendLayout()
        Me.GrpÜgyfélazonosító.SuspendLayout()
        Me.GrpFelügyelet1.SuspendLayout()
        Me.grpÉlőszavasÜzenet.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.grbIndítóBemenet.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.grbÉletjel.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.NumSzövegIsmétlésszám, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.grbJelszó.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.grpSMS.SuspendLayout()
        Me.GrbMikrofon.SuspendLayout()
        Me.GrbÁlca.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrbFix.SuspendLayout()
        Me.GrbQuit.SuspendLayout()
        CType(Me.NumQuit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrbOm.SuspendLayout()
        CType(Me.NumMikrofon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrbOtelszam.SuspendLayout()
        Me.GrbHangszoro.SuspendLayout()
        CType(Me.NumHangszoro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.numBeszélgetés, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.grbNyelv.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.grpIdozites.SuspendLayout()
        Me.grpPreferalt.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GrpTelefonszámok.SuspendLayout()
        Me.tabAlap.SuspendLayout()
        Me.TapPage0.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.tbpEgyéb.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.tabEsemény.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 4)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = False
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'grpFelügyeletiKözpont
        '
        Me.grpFelügyeletiKözpont.BackColor = System.Drawing.Color.Goldenrod
        Me.grpFelügyeletiKözpont.Controls.Add(Me.grpNyitáskód)
        Me.grpFelügyeletiKözpont.Controls.Add(Me.GrpÜgyfélazonosító)
        Me.grpFelügyeletiKözpont.Controls.Add(Me.GrpFelügyelet1)
        Me.grpFelügyeletiKözpont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpFelügyeletiKözpont.ForeColor = System.Drawing.Color.Black
        Me.grpFelügyeletiKözpont.Location = New System.Drawing.Point(559, 6)
        Me.grpFelügyeletiKözpont.Name = "grpFelügyeletiKözpont"
        Me.grpFelügyeletiKözpont.Size = New System.Drawing.Size(205, 377)
        Me.grpFelügyeletiKözpont.TabIndex = 4
        Me.grpFelügyeletiKözpont.TabStop = False
        Me.grpFelügyeletiKözpont.Text = "Felügyeleti központ"
        Me.ToolTip1.SetToolTip(Me.grpFelügyeletiKözpont, resources.GetString("grpFelügyeletiKözpont.ToolTip"))
        '
        'grpNyitáskód
        '
        Me.grpNyitáskód.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpNyitáskód.Controls.Add(Me.txbContactId)
        Me.grpNyitáskód.Controls.Add(Me.butRogzites)
        Me.grpNyitáskód.Controls.Add(Me.butMegse)
        Me.grpNyitáskód.Controls.Add(Me.butBejegyzesTorlese)
        Me.grpNyitáskód.Controls.Add(Me.radStatus)
        Me.grpNyitáskód.Controls.Add(Me.radVisszaall)
        Me.grpNyitáskód.Controls.Add(Me.radEsemeny)
        Me.grpNyitáskód.Controls.Add(Me.Label5)
        Me.grpNyitáskód.Controls.Add(Me.txbUzenetkod)
        Me.grpNyitáskód.Controls.Add(Me.butUjBejegyzes)
        Me.grpNyitáskód.Controls.Add(Me.cmbContactId)
        Me.grpNyitáskód.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.grpNyitáskód.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpNyitáskód.Location = New System.Drawing.Point(8, 245)
        Me.grpNyitáskód.Name = "grpNyitáskód"
        Me.grpNyitáskód.Size = New System.Drawing.Size(188, 126)
        Me.grpNyitáskód.TabIndex = 1
        Me.grpNyitáskód.TabStop = False
        Me.grpNyitáskód.Text = "Esemény leírása"
        Me.ToolTip1.SetToolTip(Me.grpNyitáskód, resources.GetString("grpNyitáskód.ToolTip"))
        '
        'txbContactId
        '
        Me.txbContactId.BackColor = System.Drawing.Color.GreenYellow
        Me.txbContactId.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txbContactId.Location = New System.Drawing.Point(6, 20)
        Me.txbContactId.MaxLength = 30
        Me.txbContactId.Name = "txbContactId"
        Me.txbContactId.Size = New System.Drawing.Size(162, 13)
        Me.txbContactId.TabIndex = 9
        Me.txbContactId.Visible = False
        '
        'butRogzites
        '
        Me.butRogzites.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butRogzites.Location = New System.Drawing.Point(10, 82)
        Me.butRogzites.Name = "butRogzites"
        Me.butRogzites.Size = New System.Drawing.Size(75, 38)
        Me.butRogzites.TabIndex = 7
        Me.butRogzites.Text = "Új bejegyzés rögzítése"
        Me.butRogzites.UseVisualStyleBackColor = True
        Me.butRogzites.Visible = False
        '
        'butMegse
        '
        Me.butMegse.Location = New System.Drawing.Point(105, 82)
        Me.butMegse.Name = "butMegse"
        Me.butMegse.Size = New System.Drawing.Size(73, 38)
        Me.butMegse.TabIndex = 8
        Me.butMegse.Text = "Mégse"
        Me.butMegse.UseVisualStyleBackColor = True
        Me.butMegse.Visible = False
        '
        'butBejegyzesTorlese
        '
        Me.butBejegyzesTorlese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butBejegyzesTorlese.Location = New System.Drawing.Point(105, 82)
        Me.butBejegyzesTorlese.Name = "butBejegyzesTorlese"
        Me.butBejegyzesTorlese.Size = New System.Drawing.Size(74, 38)
        Me.butBejegyzesTorlese.TabIndex = 5
        Me.butBejegyzesTorlese.Text = "Bejegyzés törlése"
        Me.ToolTip1.SetToolTip(Me.butBejegyzesTorlese, "Az éppen kijelölt esemény törlése a listából")
        Me.butBejegyzesTorlese.UseVisualStyleBackColor = True
        '
        'radStatus
        '
        Me.radStatus.AutoSize = True
        Me.radStatus.Location = New System.Drawing.Point(120, 44)
        Me.radStatus.Name = "radStatus"
        Me.radStatus.Size = New System.Drawing.Size(14, 13)
        Me.radStatus.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.radStatus, "Semmi esemény nem történt, - csak egy állapotjelentés.")
        Me.radStatus.UseVisualStyleBackColor = True
        '
        'radVisszaall
        '
        Me.radVisszaall.AutoSize = True
        Me.radVisszaall.Location = New System.Drawing.Point(74, 44)
        Me.radVisszaall.Name = "radVisszaall"
        Me.radVisszaall.Size = New System.Drawing.Size(14, 13)
        Me.radVisszaall.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.radVisszaall, "Helyreállt a normál állapot (Pl.: Megtörtént a mentés.)")
        Me.radVisszaall.UseVisualStyleBackColor = True
        '
        'radEsemeny
        '
        Me.radEsemeny.AutoSize = True
        Me.radEsemeny.Checked = True
        Me.radEsemeny.Location = New System.Drawing.Point(24, 44)
        Me.radEsemeny.Name = "radEsemeny"
        Me.radEsemeny.Size = New System.Drawing.Size(14, 13)
        Me.radEsemeny.TabIndex = 0
        Me.radEsemeny.TabStop = True
        Me.ToolTip1.SetToolTip(Me.radEsemeny, "Bekövetkezett az esemény (Pl.: Vészhívás történt.)")
        Me.radEsemeny.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(178, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Esemény  Visszaáll   Státus        Kód"
        Me.ToolTip1.SetToolTip(Me.Label5, "- Esemény: " & Global.Microsoft.VisualBasic.ChrW(9) & "Bekövetkezett az esemény (Pl.: Vészhívás történt.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Visszaáll: " & Global.Microsoft.VisualBasic.ChrW(9) & "Helyr" & _
                "eállt a normál állapot (Pl.: Megtörtént a mentés.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Státus:" & Global.Microsoft.VisualBasic.ChrW(9) & "Semmi esemény nem tört" & _
                "ént, - csak egy állapotjelentés.")
        '
        'txbUzenetkod
        '
        Me.txbUzenetkod.BackColor = System.Drawing.Color.White
        Me.txbUzenetkod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbUzenetkod.Location = New System.Drawing.Point(147, 41)
        Me.txbUzenetkod.MaxLength = 3
        Me.txbUzenetkod.Name = "txbUzenetkod"
        Me.txbUzenetkod.ReadOnly = True
        Me.txbUzenetkod.Size = New System.Drawing.Size(38, 20)
        Me.txbUzenetkod.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txbUzenetkod, "Eseménykód")
        '
        'butUjBejegyzes
        '
        Me.butUjBejegyzes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.butUjBejegyzes.Location = New System.Drawing.Point(10, 82)
        Me.butUjBejegyzes.Name = "butUjBejegyzes"
        Me.butUjBejegyzes.Size = New System.Drawing.Size(75, 38)
        Me.butUjBejegyzes.TabIndex = 6
        Me.butUjBejegyzes.Text = "Új bejegyzés"
        Me.ToolTip1.SetToolTip(Me.butUjBejegyzes, "Új eseménynév és a hozzá tartozó eseménykód felvétele az esemény listára")
        Me.butUjBejegyzes.UseVisualStyleBackColor = True
        '
        'cmbContactId
        '
        Me.cmbContactId.BackColor = System.Drawing.Color.White
        Me.cmbContactId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbContactId.FormattingEnabled = True
        Me.cmbContactId.Location = New System.Drawing.Point(6, 17)
        Me.cmbContactId.MaxDropDownItems = 40
        Me.cmbContactId.Name = "cmbContactId"
        Me.cmbContactId.Size = New System.Drawing.Size(180, 21)
        Me.cmbContactId.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmbContactId, resources.GetString("cmbContactId.ToolTip"))
        '
        'GrpÜgyfélazonosító
        '
        Me.GrpÜgyfélazonosító.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrpÜgyfélazonosító.Controls.Add(Me.txbÜgyfélazonosító)
        Me.GrpÜgyfélazonosító.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GrpÜgyfélazonosító.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrpÜgyfélazonosító.Location = New System.Drawing.Point(8, 204)
        Me.GrpÜgyfélazonosító.Name = "GrpÜgyfélazonosító"
        Me.GrpÜgyfélazonosító.Size = New System.Drawing.Size(188, 41)
        Me.GrpÜgyfélazonosító.TabIndex = 3
        Me.GrpÜgyfélazonosító.TabStop = False
        Me.GrpÜgyfélazonosító.Text = "Ügyfél azonosító (4 karakter)"
        Me.ToolTip1.SetToolTip(Me.GrpÜgyfélazonosító, "Ez a 4 jegyű karaktersor azonosítja a készüléket a felügyeleti központban.")
        '
        'txbÜgyfélazonosító
        '
        Me.txbÜgyfélazonosító.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbÜgyfélazonosító.Location = New System.Drawing.Point(70, 19)
        Me.txbÜgyfélazonosító.MaxLength = 4
        Me.txbÜgyfélazonosító.Name = "txbÜgyfélazonosító"
        Me.txbÜgyfélazonosító.Size = New System.Drawing.Size(48, 20)
        Me.txbÜgyfélazonosító.TabIndex = 0
        Me.txbÜgyfélazonosító.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrpFelügyelet1
        '
        Me.GrpFelügyelet1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrpFelügyelet1.Controls.Add(Me.txbFelügyeletszám_4)
        Me.GrpFelügyelet1.Controls.Add(Me.txbFelügyeletszám_3)
        Me.GrpFelügyelet1.Controls.Add(Me.txbFelügyeletszám_2)
        Me.GrpFelügyelet1.Controls.Add(Me.txbFelügyeletszám_1)
        Me.GrpFelügyelet1.Controls.Add(Me.txbFelügyeletszám_0)
        Me.GrpFelügyelet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GrpFelügyelet1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrpFelügyelet1.Location = New System.Drawing.Point(8, 19)
        Me.GrpFelügyelet1.Name = "GrpFelügyelet1"
        Me.GrpFelügyelet1.Size = New System.Drawing.Size(188, 178)
        Me.GrpFelügyelet1.TabIndex = 0
        Me.GrpFelügyelet1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GrpFelügyelet1, "Minden indító bemenethez külön-külön megadhat felügyeleti központ telefonszámokat" & _
                ", " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ahová az aktuális bemenethez rendelt digitális üzenetet továbbítja, 'C" & _
                "ONTACT-ID' formátumban")
        '
        'txbFelügyeletszám_4
        '
        Me.txbFelügyeletszám_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbFelügyeletszám_4.Location = New System.Drawing.Point(11, 149)
        Me.txbFelügyeletszám_4.MaxLength = 15
        Me.txbFelügyeletszám_4.Name = "txbFelügyeletszám_4"
        Me.txbFelügyeletszám_4.Size = New System.Drawing.Size(169, 20)
        Me.txbFelügyeletszám_4.TabIndex = 4
        Me.txbFelügyeletszám_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbFelügyeletszám_3
        '
        Me.txbFelügyeletszám_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbFelügyeletszám_3.Location = New System.Drawing.Point(11, 123)
        Me.txbFelügyeletszám_3.MaxLength = 15
        Me.txbFelügyeletszám_3.Name = "txbFelügyeletszám_3"
        Me.txbFelügyeletszám_3.Size = New System.Drawing.Size(169, 20)
        Me.txbFelügyeletszám_3.TabIndex = 3
        Me.txbFelügyeletszám_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbFelügyeletszám_2
        '
        Me.txbFelügyeletszám_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbFelügyeletszám_2.Location = New System.Drawing.Point(10, 97)
        Me.txbFelügyeletszám_2.MaxLength = 15
        Me.txbFelügyeletszám_2.Name = "txbFelügyeletszám_2"
        Me.txbFelügyeletszám_2.Size = New System.Drawing.Size(169, 20)
        Me.txbFelügyeletszám_2.TabIndex = 2
        Me.txbFelügyeletszám_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbFelügyeletszám_1
        '
        Me.txbFelügyeletszám_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbFelügyeletszám_1.Location = New System.Drawing.Point(11, 71)
        Me.txbFelügyeletszám_1.MaxLength = 15
        Me.txbFelügyeletszám_1.Name = "txbFelügyeletszám_1"
        Me.txbFelügyeletszám_1.Size = New System.Drawing.Size(169, 20)
        Me.txbFelügyeletszám_1.TabIndex = 1
        Me.txbFelügyeletszám_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbFelügyeletszám_0
        '
        Me.txbFelügyeletszám_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbFelügyeletszám_0.Location = New System.Drawing.Point(11, 44)
        Me.txbFelügyeletszám_0.MaxLength = 15
        Me.txbFelügyeletszám_0.Name = "txbFelügyeletszám_0"
        Me.txbFelügyeletszám_0.Size = New System.Drawing.Size(169, 20)
        Me.txbFelügyeletszám_0.TabIndex = 0
        Me.txbFelügyeletszám_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpÉlőszavasÜzenet
        '
        Me.grpÉlőszavasÜzenet.BackColor = System.Drawing.Color.Orange
        Me.grpÉlőszavasÜzenet.Controls.Add(Me.GroupBox2)
        Me.grpÉlőszavasÜzenet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpÉlőszavasÜzenet.ForeColor = System.Drawing.Color.Black
        Me.grpÉlőszavasÜzenet.Location = New System.Drawing.Point(41, 6)
        Me.grpÉlőszavasÜzenet.Name = "grpÉlőszavasÜzenet"
        Me.grpÉlőszavasÜzenet.Size = New System.Drawing.Size(193, 377)
        Me.grpÉlőszavasÜzenet.TabIndex = 0
        Me.grpÉlőszavasÜzenet.TabStop = False
        Me.grpÉlőszavasÜzenet.Text = "Beszédkapcsolat"
        Me.ToolTip1.SetToolTip(Me.grpÉlőszavasÜzenet, "Minden indító bemenethez külön-külön megadhat telefonszámokat, ahová az aktuális b" & _
                "emenethez tartozó élőszavas üzenetet továbbítja." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.chkTeszthívásKétCsengetéssel)
        Me.GroupBox2.Controls.Add(Me.txbTelefonszám_4)
        Me.GroupBox2.Controls.Add(Me.txbTelefonszám_3)
        Me.GroupBox2.Controls.Add(Me.txbTelefonszám_2)
        Me.GroupBox2.Controls.Add(Me.txbTelefonszám_1)
        Me.GroupBox2.Controls.Add(Me.txbTelefonszám_0)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(181, 351)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Minden indító bemenethez külön-külön megadhat telefonszámokat, ahová az aktuális " & _
                "bemenethez tartozó élőszavas üzenetet továbbítja.")
        '
        'chkTeszthívásKétCsengetéssel
        '
        Me.chkTeszthívásKétCsengetéssel.AutoSize = True
        Me.chkTeszthívásKétCsengetéssel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkTeszthívásKétCsengetéssel.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTeszthívásKétCsengetéssel.Enabled = False
        Me.chkTeszthívásKétCsengetéssel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkTeszthívásKétCsengetéssel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.chkTeszthívásKétCsengetéssel.ForeColor = System.Drawing.Color.Black
        Me.chkTeszthívásKétCsengetéssel.Location = New System.Drawing.Point(6, 205)
        Me.chkTeszthívásKétCsengetéssel.Name = "chkTeszthívásKétCsengetéssel"
        Me.chkTeszthívásKétCsengetéssel.Size = New System.Drawing.Size(168, 18)
        Me.chkTeszthívásKétCsengetéssel.TabIndex = 5
        Me.chkTeszthívásKétCsengetéssel.Text = "Teszthívás két csengetéssel"
        Me.chkTeszthívásKétCsengetéssel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chkTeszthívásKétCsengetéssel.UseVisualStyleBackColor = False
        Me.chkTeszthívásKétCsengetéssel.Visible = False
        '
        'txbTelefonszám_4
        '
        Me.txbTelefonszám_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbTelefonszám_4.Location = New System.Drawing.Point(6, 148)
        Me.txbTelefonszám_4.MaxLength = 15
        Me.txbTelefonszám_4.Name = "txbTelefonszám_4"
        Me.txbTelefonszám_4.Size = New System.Drawing.Size(169, 20)
        Me.txbTelefonszám_4.TabIndex = 4
        Me.txbTelefonszám_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbTelefonszám_3
        '
        Me.txbTelefonszám_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbTelefonszám_3.Location = New System.Drawing.Point(6, 122)
        Me.txbTelefonszám_3.MaxLength = 15
        Me.txbTelefonszám_3.Name = "txbTelefonszám_3"
        Me.txbTelefonszám_3.Size = New System.Drawing.Size(169, 20)
        Me.txbTelefonszám_3.TabIndex = 3
        Me.txbTelefonszám_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbTelefonszám_2
        '
        Me.txbTelefonszám_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbTelefonszám_2.Location = New System.Drawing.Point(6, 96)
        Me.txbTelefonszám_2.MaxLength = 15
        Me.txbTelefonszám_2.Name = "txbTelefonszám_2"
        Me.txbTelefonszám_2.Size = New System.Drawing.Size(169, 20)
        Me.txbTelefonszám_2.TabIndex = 2
        Me.txbTelefonszám_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbTelefonszám_1
        '
        Me.txbTelefonszám_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbTelefonszám_1.Location = New System.Drawing.Point(6, 70)
        Me.txbTelefonszám_1.MaxLength = 15
        Me.txbTelefonszám_1.Name = "txbTelefonszám_1"
        Me.txbTelefonszám_1.Size = New System.Drawing.Size(169, 20)
        Me.txbTelefonszám_1.TabIndex = 1
        Me.txbTelefonszám_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbTelefonszám_0
        '
        Me.txbTelefonszám_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbTelefonszám_0.Location = New System.Drawing.Point(6, 44)
        Me.txbTelefonszám_0.MaxLength = 15
        Me.txbTelefonszám_0.Name = "txbTelefonszám_0"
        Me.txbTelefonszám_0.Size = New System.Drawing.Size(169, 20)
        Me.txbTelefonszám_0.TabIndex = 0
        Me.txbTelefonszám_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.lstContactId)
        Me.GroupBox3.Controls.Add(Me.txbSmsszám_4)
        Me.GroupBox3.Controls.Add(Me.txbSmsszám_3)
        Me.GroupBox3.Controls.Add(Me.txbSmsszám_2)
        Me.GroupBox3.Controls.Add(Me.txbSmsszám_1)
        Me.GroupBox3.Controls.Add(Me.txbSmsszám_0)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(181, 176)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, "Minden indító bemenethez külön-külön megadhat telefonszámokat, ahová az aktuális " & _
                "bemenethez tartozó SMS üzenetet továbbítja.")
        '
        'lstContactId
        '
        Me.lstContactId.FormattingEnabled = True
        Me.lstContactId.Location = New System.Drawing.Point(38, 23)
        Me.lstContactId.Name = "lstContactId"
        Me.lstContactId.Size = New System.Drawing.Size(79, 147)
        Me.lstContactId.TabIndex = 3
        Me.lstContactId.Visible = False
        '
        'txbSmsszám_4
        '
        Me.txbSmsszám_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsszám_4.Location = New System.Drawing.Point(6, 147)
        Me.txbSmsszám_4.MaxLength = 15
        Me.txbSmsszám_4.Name = "txbSmsszám_4"
        Me.txbSmsszám_4.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsszám_4.TabIndex = 4
        Me.txbSmsszám_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSmsszám_3
        '
        Me.txbSmsszám_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsszám_3.Location = New System.Drawing.Point(6, 121)
        Me.txbSmsszám_3.MaxLength = 15
        Me.txbSmsszám_3.Name = "txbSmsszám_3"
        Me.txbSmsszám_3.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsszám_3.TabIndex = 3
        Me.txbSmsszám_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSmsszám_2
        '
        Me.txbSmsszám_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsszám_2.Location = New System.Drawing.Point(6, 95)
        Me.txbSmsszám_2.MaxLength = 15
        Me.txbSmsszám_2.Name = "txbSmsszám_2"
        Me.txbSmsszám_2.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsszám_2.TabIndex = 2
        Me.txbSmsszám_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSmsszám_1
        '
        Me.txbSmsszám_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsszám_1.Location = New System.Drawing.Point(6, 69)
        Me.txbSmsszám_1.MaxLength = 15
        Me.txbSmsszám_1.Name = "txbSmsszám_1"
        Me.txbSmsszám_1.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsszám_1.TabIndex = 1
        Me.txbSmsszám_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSmsszám_0
        '
        Me.txbSmsszám_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsszám_0.Location = New System.Drawing.Point(6, 43)
        Me.txbSmsszám_0.MaxLength = 15
        Me.txbSmsszám_0.Name = "txbSmsszám_0"
        Me.txbSmsszám_0.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsszám_0.TabIndex = 0
        Me.txbSmsszám_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Controls.Add(Me.txbSmsSzöveg)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(181, 168)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox5, "Itt megadhatja, hogy a bemenet indítása esetén milyen SMS üzenetet küldjön a kész" & _
                "ülék.")
        '
        'txbSmsSzöveg
        '
        Me.txbSmsSzöveg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsSzöveg.Location = New System.Drawing.Point(6, 33)
        Me.txbSmsSzöveg.MaxLength = 150
        Me.txbSmsSzöveg.Multiline = True
        Me.txbSmsSzöveg.Name = "txbSmsSzöveg"
        Me.txbSmsSzöveg.Size = New System.Drawing.Size(169, 121)
        Me.txbSmsSzöveg.TabIndex = 0
        '
        'grbIndítóBemenet
        '
        Me.grbIndítóBemenet.BackColor = System.Drawing.Color.Maroon
        Me.grbIndítóBemenet.Controls.Add(Me.GroupBox28)
        Me.grbIndítóBemenet.Controls.Add(Me.GroupBox16)
        Me.grbIndítóBemenet.Controls.Add(Me.grbÉletjel)
        Me.grbIndítóBemenet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grbIndítóBemenet.ForeColor = System.Drawing.Color.White
        Me.grbIndítóBemenet.Location = New System.Drawing.Point(6, 6)
        Me.grbIndítóBemenet.Name = "grbIndítóBemenet"
        Me.grbIndítóBemenet.Size = New System.Drawing.Size(795, 127)
        Me.grbIndítóBemenet.TabIndex = 5
        Me.grbIndítóBemenet.TabStop = False
        Me.grbIndítóBemenet.Text = "-------------------------------------------------------------------------Bemenetek--------------------------------------------------------------------"
        Me.ToolTip1.SetToolTip(Me.grbIndítóBemenet, "Válasszon bemenetet")
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.GroupBox28.Controls.Add(Me.butPolaritásLeállító_4)
        Me.GroupBox28.Controls.Add(Me.butPolaritás_3)
        Me.GroupBox28.Controls.Add(Me.butPolaritás_2)
        Me.GroupBox28.Controls.Add(Me.butPolaritás_1)
        Me.GroupBox28.Controls.Add(Me.butPolaritás_0)
        Me.GroupBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.GroupBox28.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox28.Location = New System.Drawing.Point(10, 70)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(668, 55)
        Me.GroupBox28.TabIndex = 8
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Bemeneti kontaktusok alaphelyzetben"
        Me.ToolTip1.SetToolTip(Me.GroupBox28, "Meghatározhatja, hogy a kiválasztott bement alaphelyzetben zárt (NC), vagy nyitot" & _
                "t (NO) polaritású legyen")
        '
        'butPolaritásLeállító_4
        '
        Me.butPolaritásLeállító_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.butPolaritásLeállító_4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butPolaritásLeállító_4.Enabled = False
        Me.butPolaritásLeállító_4.ForeColor = System.Drawing.Color.Black
        Me.butPolaritásLeállító_4.Image = My.Resources.Resources.Nyitott_kontaktus
        Me.butPolaritásLeállító_4.Location = New System.Drawing.Point(549, 23)
        Me.butPolaritásLeállító_4.Name = "butPolaritásLeállító_4"
        Me.butPolaritásLeállító_4.Size = New System.Drawing.Size(73, 25)
        Me.butPolaritásLeállító_4.TabIndex = 10
        Me.butPolaritásLeállító_4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.butPolaritásLeállító_4, "Meghatározhatja, hogy a kiválasztott bement alaphelyzetben zárt (NC), vagy nyitot" & _
                "t (NO) polaritású legyen")
        Me.butPolaritásLeállító_4.UseVisualStyleBackColor = True
        '
        'butPolaritás_3
        '
        Me.butPolaritás_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.butPolaritás_3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butPolaritás_3.Enabled = False
        Me.butPolaritás_3.ForeColor = System.Drawing.Color.Black
        Me.butPolaritás_3.Image = My.Resources.Resources.Nyitott_kontaktus
        Me.butPolaritás_3.Location = New System.Drawing.Point(414, 25)
        Me.butPolaritás_3.Name = "butPolaritás_3"
        Me.butPolaritás_3.Size = New System.Drawing.Size(64, 25)
        Me.butPolaritás_3.TabIndex = 9
        Me.butPolaritás_3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.butPolaritás_3, "Meghatározhatja, hogy a kiválasztott bement alaphelyzetben zárt (NC), vagy nyitot" & _
                "t (NO) polaritású legyen")
        Me.butPolaritás_3.UseVisualStyleBackColor = True
        '
        'butPolaritás_2
        '
        Me.butPolaritás_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.butPolaritás_2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butPolaritás_2.Enabled = False
        Me.butPolaritás_2.ForeColor = System.Drawing.Color.Black
        Me.butPolaritás_2.Image = My.Resources.Resources.Nyitott_kontaktus
        Me.butPolaritás_2.Location = New System.Drawing.Point(271, 23)
        Me.butPolaritás_2.Name = "butPolaritás_2"
        Me.butPolaritás_2.Size = New System.Drawing.Size(64, 25)
        Me.butPolaritás_2.TabIndex = 8
        Me.butPolaritás_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.butPolaritás_2, "Meghatározhatja, hogy a kiválasztott bement alaphelyzetben zárt (NC), vagy nyitot" & _
                "t (NO) polaritású legyen")
        Me.butPolaritás_2.UseVisualStyleBackColor = True
        '
        'butPolaritás_1
        '
        Me.butPolaritás_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.butPolaritás_1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butPolaritás_1.Enabled = False
        Me.butPolaritás_1.ForeColor = System.Drawing.Color.Black
        Me.butPolaritás_1.Image = My.Resources.Resources.Nyitott_kontaktus
        Me.butPolaritás_1.Location = New System.Drawing.Point(140, 25)
        Me.butPolaritás_1.Name = "butPolaritás_1"
        Me.butPolaritás_1.Size = New System.Drawing.Size(64, 25)
        Me.butPolaritás_1.TabIndex = 7
        Me.butPolaritás_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.butPolaritás_1, "Meghatározhatja, hogy a kiválasztott bement alaphelyzetben zárt (NC), vagy nyitot" & _
                "t (NO) polaritású legyen")
        Me.butPolaritás_1.UseVisualStyleBackColor = True
        '
        'butPolaritás_0
        '
        Me.butPolaritás_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.butPolaritás_0.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butPolaritás_0.Enabled = False
        Me.butPolaritás_0.ForeColor = System.Drawing.Color.Black
        Me.butPolaritás_0.Image = My.Resources.Resources.Nyitott_kontaktus
        Me.butPolaritás_0.Location = New System.Drawing.Point(6, 24)
        Me.butPolaritás_0.Name = "butPolaritás_0"
        Me.butPolaritás_0.Size = New System.Drawing.Size(64, 25)
        Me.butPolaritás_0.TabIndex = 6
        Me.butPolaritás_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.butPolaritás_0, "Meghatározhatja, hogy a kiválasztott bement alaphelyzetben zárt (NC), vagy nyitot" & _
                "t (NO) polaritású legyen")
        Me.butPolaritás_0.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Goldenrod
        Me.GroupBox16.Controls.Add(Me.radBemenetLeállító_4)
        Me.GroupBox16.Controls.Add(Me.radBemenetEletjel_5)
        Me.GroupBox16.Controls.Add(Me.radBemenet_0)
        Me.GroupBox16.Controls.Add(Me.radBemenet_1)
        Me.GroupBox16.Controls.Add(Me.radBemenet_2)
        Me.GroupBox16.Controls.Add(Me.radBemenet_3)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox16.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(773, 54)
        Me.GroupBox16.TabIndex = 7
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Bemenetek"
        Me.ToolTip1.SetToolTip(Me.GroupBox16, "Válasszon bemenetet")
        '
        'radBemenetLeállító_4
        '
        Me.radBemenetLeállító_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.radBemenetLeállító_4.AutoSize = True
        Me.radBemenetLeállító_4.BackColor = System.Drawing.Color.Azure
        Me.radBemenetLeállító_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.radBemenetLeállító_4.ForeColor = System.Drawing.Color.Black
        Me.radBemenetLeállító_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radBemenetLeállító_4.Location = New System.Drawing.Point(549, 20)
        Me.radBemenetLeállító_4.Name = "radBemenetLeállító_4"
        Me.radBemenetLeállító_4.Size = New System.Drawing.Size(71, 28)
        Me.radBemenetLeállító_4.TabIndex = 5
        Me.radBemenetLeállító_4.TabStop = True
        Me.radBemenetLeállító_4.Text = "Szűrés"
        Me.radBemenetLeállító_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.radBemenetLeállító_4, "A leállító bemenet aktív szintre állításakor a Vészhívó (1. sz.) bemenet működteté" & _
                "se" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hatástalan, amikor a készülék alapállapotban van.")
        Me.radBemenetLeállító_4.UseVisualStyleBackColor = False
        '
        'radBemenetEletjel_5
        '
        Me.radBemenetEletjel_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.radBemenetEletjel_5.AutoSize = True
        Me.radBemenetEletjel_5.BackColor = System.Drawing.Color.Azure
        Me.radBemenetEletjel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.radBemenetEletjel_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.radBemenetEletjel_5.ForeColor = System.Drawing.Color.Black
        Me.radBemenetEletjel_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radBemenetEletjel_5.Location = New System.Drawing.Point(681, 20)
        Me.radBemenetEletjel_5.Name = "radBemenetEletjel_5"
        Me.radBemenetEletjel_5.Size = New System.Drawing.Size(64, 28)
        Me.radBemenetEletjel_5.TabIndex = 4
        Me.radBemenetEletjel_5.TabStop = True
        Me.radBemenetEletjel_5.Text = "Életjel"
        Me.ToolTip1.SetToolTip(Me.radBemenetEletjel_5, "Ez ugyan nem egy fizikai bemenet, de logikailag ide tartozik." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Az itt beáll" & _
                "ított telefonszámokra az 'Életjel ciklusidő' szerint" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "periódi" & _
                "kus hívás történik, jelezve, hogy a készülék üzemképes.")
        Me.radBemenetEletjel_5.UseVisualStyleBackColor = False
        '
        'radBemenet_0
        '
        Me.radBemenet_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.radBemenet_0.BackColor = System.Drawing.Color.OrangeRed
        Me.radBemenet_0.Checked = True
        Me.radBemenet_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.radBemenet_0.ForeColor = System.Drawing.Color.Black
        Me.radBemenet_0.ImageIndex = 0
        Me.radBemenet_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radBemenet_0.Location = New System.Drawing.Point(6, 18)
        Me.radBemenet_0.Name = "radBemenet_0"
        Me.radBemenet_0.Size = New System.Drawing.Size(64, 28)
        Me.radBemenet_0.TabIndex = 4
        Me.radBemenet_0.TabStop = True
        Me.radBemenet_0.Text = "1"
        Me.radBemenet_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.radBemenet_0, "Válasszon bemenetet")
        Me.radBemenet_0.UseVisualStyleBackColor = False
        '
        'radBemenet_1
        '
        Me.radBemenet_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.radBemenet_1.BackColor = System.Drawing.Color.Azure
        Me.radBemenet_1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.radBemenet_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.radBemenet_1.ForeColor = System.Drawing.Color.Black
        Me.radBemenet_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radBemenet_1.Location = New System.Drawing.Point(140, 18)
        Me.radBemenet_1.Name = "radBemenet_1"
        Me.radBemenet_1.Size = New System.Drawing.Size(64, 28)
        Me.radBemenet_1.TabIndex = 1
        Me.radBemenet_1.TabStop = True
        Me.radBemenet_1.Tag = ""
        Me.radBemenet_1.Text = "2"
        Me.radBemenet_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.radBemenet_1, "Válasszon bemenetet")
        Me.radBemenet_1.UseVisualStyleBackColor = False
        '
        'radBemenet_2
        '
        Me.radBemenet_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.radBemenet_2.BackColor = System.Drawing.Color.Azure
        Me.radBemenet_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.radBemenet_2.ForeColor = System.Drawing.Color.Black
        Me.radBemenet_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radBemenet_2.Location = New System.Drawing.Point(271, 20)
        Me.radBemenet_2.Name = "radBemenet_2"
        Me.radBemenet_2.Size = New System.Drawing.Size(64, 28)
        Me.radBemenet_2.TabIndex = 2
        Me.radBemenet_2.TabStop = True
        Me.radBemenet_2.Text = "3"
        Me.radBemenet_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.radBemenet_2, "Válasszon bemenetet")
        Me.radBemenet_2.UseVisualStyleBackColor = False
        '
        'radBemenet_3
        '
        Me.radBemenet_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.radBemenet_3.BackColor = System.Drawing.Color.Azure
        Me.radBemenet_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.radBemenet_3.ForeColor = System.Drawing.Color.Black
        Me.radBemenet_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radBemenet_3.Location = New System.Drawing.Point(414, 20)
        Me.radBemenet_3.Name = "radBemenet_3"
        Me.radBemenet_3.Size = New System.Drawing.Size(64, 28)
        Me.radBemenet_3.TabIndex = 3
        Me.radBemenet_3.TabStop = True
        Me.radBemenet_3.Text = "4"
        Me.radBemenet_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.radBemenet_3, "Válasszon bemenetet")
        Me.radBemenet_3.UseVisualStyleBackColor = False
        '
        'grbÉletjel
        '
        Me.grbÉletjel.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(162, Byte), Integer))
        Me.grbÉletjel.Controls.Add(Me.txbCiklusidő)
        Me.grbÉletjel.Controls.Add(Me.Label4)
        Me.grbÉletjel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grbÉletjel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grbÉletjel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grbÉletjel.Location = New System.Drawing.Point(679, 70)
        Me.grbÉletjel.Name = "grbÉletjel"
        Me.grbÉletjel.Size = New System.Drawing.Size(104, 55)
        Me.grbÉletjel.TabIndex = 4
        Me.grbÉletjel.TabStop = False
        Me.grbÉletjel.Text = "Életjel ciklusidő"
        Me.ToolTip1.SetToolTip(Me.grbÉletjel, "Itt megadhatja, hogy milyen időközönként küldjön magáról életjelet a készülék." & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ha 0-át [semmit] ad meg, vagy nem ad meg 'Életjel' telefonsz" & _
                "ámot, nem lesz életjel küldés)")
        '
        'txbCiklusidő
        '
        Me.txbCiklusidő.Location = New System.Drawing.Point(8, 31)
        Me.txbCiklusidő.MaxLength = 4
        Me.txbCiklusidő.Name = "txbCiklusidő"
        Me.txbCiklusidő.Size = New System.Drawing.Size(48, 20)
        Me.txbCiklusidő.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(60, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "óra"
        '
        'chkHíváskorlátozás_Bx
        '
        Me.chkHíváskorlátozás_Bx.AutoSize = True
        Me.chkHíváskorlátozás_Bx.Location = New System.Drawing.Point(6, 20)
        Me.chkHíváskorlátozás_Bx.Name = "chkHíváskorlátozás_Bx"
        Me.chkHíváskorlátozás_Bx.Size = New System.Drawing.Size(121, 43)
        Me.chkHíváskorlátozás_Bx.TabIndex = 0
        Me.chkHíváskorlátozás_Bx.Text = "Csak az értesítendő" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "telefonszámokról" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fogad bejövő hívást"
        Me.ToolTip1.SetToolTip(Me.chkHíváskorlátozás_Bx, resources.GetString("chkHíváskorlátozás_Bx.ToolTip"))
        Me.chkHíváskorlátozás_Bx.UseVisualStyleBackColor = True
        '
        'txbSajatszamx
        '
        Me.txbSajatszamx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSajatszamx.Location = New System.Drawing.Point(7, 24)
        Me.txbSajatszamx.MaxLength = 15
        Me.txbSajatszamx.Name = "txbSajatszamx"
        Me.txbSajatszamx.Size = New System.Drawing.Size(191, 20)
        Me.txbSajatszamx.TabIndex = 0
        Me.txbSajatszamx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txbSajatszamx, resources.GetString("txbSajatszamx.ToolTip"))
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox11.Controls.Add(Me.NumSzövegIsmétlésszám)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(15, 322)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(181, 91)
        Me.GroupBox11.TabIndex = 27
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Élőszavas hangüzenet ismétlésszám"
        Me.ToolTip1.SetToolTip(Me.GroupBox11, "Itt azt adhatja meg, hogy hányszor mondja el az adott bemenethez tartozó élőszava" & _
                "s üzenetet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ha 0-át [semmit]  ad m" & _
                "eg, akkor riasztáskor csak 1-szer fogja elmondani az élőszavas üzenetet.)")
        '
        'NumSzövegIsmétlésszám
        '
        Me.NumSzövegIsmétlésszám.BackColor = System.Drawing.Color.White
        Me.NumSzövegIsmétlésszám.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NumSzövegIsmétlésszám.Location = New System.Drawing.Point(72, 53)
        Me.NumSzövegIsmétlésszám.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumSzövegIsmétlésszám.Name = "NumSzövegIsmétlésszám"
        Me.NumSzövegIsmétlésszám.ReadOnly = True
        Me.NumSzövegIsmétlésszám.Size = New System.Drawing.Size(45, 20)
        Me.NumSzövegIsmétlésszám.TabIndex = 25
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.txbSajatszam)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(15, 79)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(181, 54)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Saját telefonszám"
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'txbSajatszam
        '
        Me.txbSajatszam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSajatszam.Location = New System.Drawing.Point(13, 20)
        Me.txbSajatszam.MaxLength = 15
        Me.txbSajatszam.Name = "txbSajatszam"
        Me.txbSajatszam.Size = New System.Drawing.Size(156, 20)
        Me.txbSajatszam.TabIndex = 0
        Me.txbSajatszam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grbJelszó
        '
        Me.grbJelszó.BackColor = System.Drawing.Color.Red
        Me.grbJelszó.Controls.Add(Me.txbJelszó)
        Me.grbJelszó.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grbJelszó.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grbJelszó.Location = New System.Drawing.Point(15, 25)
        Me.grbJelszó.Name = "grbJelszó"
        Me.grbJelszó.Size = New System.Drawing.Size(181, 48)
        Me.grbJelszó.TabIndex = 25
        Me.grbJelszó.TabStop = False
        Me.grbJelszó.Text = "Jelszó"
        Me.ToolTip1.SetToolTip(Me.grbJelszó, resources.GetString("grbJelszó.ToolTip"))
        '
        'txbJelszó
        '
        Me.txbJelszó.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbJelszó.Location = New System.Drawing.Point(13, 20)
        Me.txbJelszó.MaxLength = 15
        Me.txbJelszó.Name = "txbJelszó"
        Me.txbJelszó.Size = New System.Drawing.Size(155, 20)
        Me.txbJelszó.TabIndex = 0
        Me.txbJelszó.Text = "LiftCom"
        Me.txbJelszó.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkHíváskorlátozás_E
        '
        Me.chkHíváskorlátozás_E.AutoSize = True
        Me.chkHíváskorlátozás_E.Checked = True
        Me.chkHíváskorlátozás_E.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHíváskorlátozás_E.Location = New System.Drawing.Point(6, 19)
        Me.chkHíváskorlátozás_E.Name = "chkHíváskorlátozás_E"
        Me.chkHíváskorlátozás_E.Size = New System.Drawing.Size(151, 43)
        Me.chkHíváskorlátozás_E.TabIndex = 0
        Me.chkHíváskorlátozás_E.Text = "Az első sikeres élőszavas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hanghívás után, a további" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hanghívások tiltása"
        Me.ToolTip1.SetToolTip(Me.chkHíváskorlátozás_E, resources.GetString("chkHíváskorlátozás_E.ToolTip"))
        Me.chkHíváskorlátozás_E.UseVisualStyleBackColor = True
        '
        'chkHíváskorlátozás_T
        '
        Me.chkHíváskorlátozás_T.AutoSize = True
        Me.chkHíváskorlátozás_T.Checked = True
        Me.chkHíváskorlátozás_T.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHíváskorlátozás_T.Location = New System.Drawing.Point(6, 13)
        Me.chkHíváskorlátozás_T.Name = "chkHíváskorlátozás_T"
        Me.chkHíváskorlátozás_T.Size = New System.Drawing.Size(132, 56)
        Me.chkHíváskorlátozás_T.TabIndex = 0
        Me.chkHíváskorlátozás_T.Text = "Sikeres Contact-ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kommunikáció esetén," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "az élőszavas hívások" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tiltása"
        Me.ToolTip1.SetToolTip(Me.chkHíváskorlátozás_T, "Ha ezt a lehetőséget választja (pipa), akkor a vészjelzést követő" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "első sikeres Contact-Id k" & _
                "ommunikáció után már nem hívja az élőszavas üzenet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "telefonsz" & _
                "ámait.")
        Me.chkHíváskorlátozás_T.UseVisualStyleBackColor = True
        '
        'chkHíváskorlátozás_B
        '
        Me.chkHíváskorlátozás_B.AutoSize = True
        Me.chkHíváskorlátozás_B.Location = New System.Drawing.Point(6, 19)
        Me.chkHíváskorlátozás_B.Name = "chkHíváskorlátozás_B"
        Me.chkHíváskorlátozás_B.Size = New System.Drawing.Size(121, 43)
        Me.chkHíváskorlátozás_B.TabIndex = 0
        Me.chkHíváskorlátozás_B.Text = "Csak az értesítendő" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "telefonszámokról" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fogad bejövő hívást"
        Me.ToolTip1.SetToolTip(Me.chkHíváskorlátozás_B, "Ha ezt a lehetőséget választja (pipa), a vészjelzések elküldése után" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "csak az tud" & _
                "ja visszahívni a készüléket, akinek telefonszáma szerepel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "az értesítendő telefonszámok között.")
        Me.chkHíváskorlátozás_B.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox9.Controls.Add(Me.txbSmsÜzenetszám_4)
        Me.GroupBox9.Controls.Add(Me.txbSmsÜzenetszám_3)
        Me.GroupBox9.Controls.Add(Me.txbSmsÜzenetszám_2)
        Me.GroupBox9.Controls.Add(Me.txbSmsÜzenetszám_1)
        Me.GroupBox9.Controls.Add(Me.txbSmsÜzenetszám_0)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(15, 139)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(181, 177)
        Me.GroupBox9.TabIndex = 21
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Beérkező nem parancs SMS-ek továbbküldése az alábbi telefonszámokra:"
        Me.ToolTip1.SetToolTip(Me.GroupBox9, resources.GetString("GroupBox9.ToolTip"))
        '
        'txbSmsÜzenetszám_4
        '
        Me.txbSmsÜzenetszám_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsÜzenetszám_4.Location = New System.Drawing.Point(6, 147)
        Me.txbSmsÜzenetszám_4.MaxLength = 15
        Me.txbSmsÜzenetszám_4.Name = "txbSmsÜzenetszám_4"
        Me.txbSmsÜzenetszám_4.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsÜzenetszám_4.TabIndex = 4
        Me.txbSmsÜzenetszám_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSmsÜzenetszám_3
        '
        Me.txbSmsÜzenetszám_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsÜzenetszám_3.Location = New System.Drawing.Point(6, 122)
        Me.txbSmsÜzenetszám_3.MaxLength = 15
        Me.txbSmsÜzenetszám_3.Name = "txbSmsÜzenetszám_3"
        Me.txbSmsÜzenetszám_3.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsÜzenetszám_3.TabIndex = 3
        Me.txbSmsÜzenetszám_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSmsÜzenetszám_2
        '
        Me.txbSmsÜzenetszám_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsÜzenetszám_2.Location = New System.Drawing.Point(6, 96)
        Me.txbSmsÜzenetszám_2.MaxLength = 15
        Me.txbSmsÜzenetszám_2.Name = "txbSmsÜzenetszám_2"
        Me.txbSmsÜzenetszám_2.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsÜzenetszám_2.TabIndex = 2
        Me.txbSmsÜzenetszám_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSmsÜzenetszám_1
        '
        Me.txbSmsÜzenetszám_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsÜzenetszám_1.Location = New System.Drawing.Point(6, 70)
        Me.txbSmsÜzenetszám_1.MaxLength = 15
        Me.txbSmsÜzenetszám_1.Name = "txbSmsÜzenetszám_1"
        Me.txbSmsÜzenetszám_1.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsÜzenetszám_1.TabIndex = 1
        Me.txbSmsÜzenetszám_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSmsÜzenetszám_0
        '
        Me.txbSmsÜzenetszám_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbSmsÜzenetszám_0.Location = New System.Drawing.Point(6, 44)
        Me.txbSmsÜzenetszám_0.MaxLength = 15
        Me.txbSmsÜzenetszám_0.Name = "txbSmsÜzenetszám_0"
        Me.txbSmsÜzenetszám_0.Size = New System.Drawing.Size(169, 20)
        Me.txbSmsÜzenetszám_0.TabIndex = 0
        Me.txbSmsÜzenetszám_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkHíváskorlátozás_S
        '
        Me.chkHíváskorlátozás_S.AutoSize = True
        Me.chkHíváskorlátozás_S.Location = New System.Drawing.Point(6, 19)
        Me.chkHíváskorlátozás_S.Name = "chkHíváskorlátozás_S"
        Me.chkHíváskorlátozás_S.Size = New System.Drawing.Size(139, 43)
        Me.chkHíváskorlátozás_S.TabIndex = 0
        Me.chkHíváskorlátozás_S.Text = "Sikeres Contact-ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kommunikáció esetén," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "az SMS küldések tiltása"
        Me.ToolTip1.SetToolTip(Me.chkHíváskorlátozás_S, "Ha ezt a lehetőséget választja (pipa), akkor a vészjelzést követő" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "első sikeres Contact-Id k" & _
                "ommunikáció után már nem küld SMS üzenet.")
        Me.chkHíváskorlátozás_S.UseVisualStyleBackColor = True
        '
        'grpSMS
        '
        Me.grpSMS.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grpSMS.Controls.Add(Me.GroupBox3)
        Me.grpSMS.Controls.Add(Me.GroupBox5)
        Me.grpSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpSMS.ForeColor = System.Drawing.Color.Black
        Me.grpSMS.Location = New System.Drawing.Point(301, 6)
        Me.grpSMS.Margin = New System.Windows.Forms.Padding(30)
        Me.grpSMS.Name = "grpSMS"
        Me.grpSMS.Size = New System.Drawing.Size(196, 377)
        Me.grpSMS.TabIndex = 1
        Me.grpSMS.TabStop = False
        Me.grpSMS.Text = "SMS küldés"
        Me.ToolTip1.SetToolTip(Me.grpSMS, "Itt megadhatja, hogy a bemenet indítása esetén milyen SMS üzenetet küldjön a kész" & _
                "ülék.")
        '
        'GrbMikrofon
        '
        Me.GrbMikrofon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrbMikrofon.Controls.Add(Me.GrbÁlca)
        Me.GrbMikrofon.Controls.Add(Me.GrbFix)
        Me.GrbMikrofon.Controls.Add(Me.GrbQuit)
        Me.GrbMikrofon.Controls.Add(Me.GrbOm)
        Me.GrbMikrofon.Controls.Add(Me.NumMikrofon)
        Me.GrbMikrofon.Controls.Add(Me.Label12)
        Me.GrbMikrofon.Controls.Add(Me.GrbOtelszam)
        Me.GrbMikrofon.Location = New System.Drawing.Point(18, 54)
        Me.GrbMikrofon.Name = "GrbMikrofon"
        Me.GrbMikrofon.Size = New System.Drawing.Size(175, 355)
        Me.GrbMikrofon.TabIndex = 32
        Me.GrbMikrofon.TabStop = False
        Me.GrbMikrofon.Text = "Mikrofon"
        Me.ToolTip1.SetToolTip(Me.GrbMikrofon, "Mikrofon érzékenységének beállítása")
        '
        'GrbÁlca
        '
        Me.GrbÁlca.Controls.Add(Me.PictureBox2)
        Me.GrbÁlca.Location = New System.Drawing.Point(0, 64)
        Me.GrbÁlca.Name = "GrbÁlca"
        Me.GrbÁlca.Size = New System.Drawing.Size(175, 292)
        Me.GrbÁlca.TabIndex = 36
        Me.GrbÁlca.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Liftkép_en
        Me.PictureBox2.Location = New System.Drawing.Point(3, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(170, 170)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        '
        'GrbFix
        '
        Me.GrbFix.BackColor = System.Drawing.Color.Black
        Me.GrbFix.Controls.Add(Me.ChkFix)
        Me.GrbFix.ForeColor = System.Drawing.Color.White
        Me.GrbFix.Location = New System.Drawing.Point(71, 297)
        Me.GrbFix.Name = "GrbFix"
        Me.GrbFix.Size = New System.Drawing.Size(98, 42)
        Me.GrbFix.TabIndex = 36
        Me.GrbFix.TabStop = False
        Me.GrbFix.Text = "Orchidea Fix"
        Me.GrbFix.Visible = False
        '
        'ChkFix
        '
        Me.ChkFix.AutoSize = True
        Me.ChkFix.Checked = True
        Me.ChkFix.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkFix.Location = New System.Drawing.Point(39, 18)
        Me.ChkFix.Name = "ChkFix"
        Me.ChkFix.Size = New System.Drawing.Size(15, 14)
        Me.ChkFix.TabIndex = 0
        Me.ChkFix.UseVisualStyleBackColor = True
        '
        'GrbQuit
        '
        Me.GrbQuit.BackColor = System.Drawing.Color.Black
        Me.GrbQuit.Controls.Add(Me.NumQuit)
        Me.GrbQuit.ForeColor = System.Drawing.Color.White
        Me.GrbQuit.Location = New System.Drawing.Point(5, 297)
        Me.GrbQuit.Name = "GrbQuit"
        Me.GrbQuit.Size = New System.Drawing.Size(60, 42)
        Me.GrbQuit.TabIndex = 35
        Me.GrbQuit.TabStop = False
        Me.GrbQuit.Text = "QT"
        Me.GrbQuit.Visible = False
        '
        'NumQuit
        '
        Me.NumQuit.BackColor = System.Drawing.Color.Silver
        Me.NumQuit.Location = New System.Drawing.Point(6, 16)
        Me.NumQuit.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumQuit.Name = "NumQuit"
        Me.NumQuit.ReadOnly = True
        Me.NumQuit.Size = New System.Drawing.Size(45, 20)
        Me.NumQuit.TabIndex = 24
        Me.NumQuit.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GrbOm
        '
        Me.GrbOm.BackColor = System.Drawing.Color.Black
        Me.GrbOm.Controls.Add(Me.txbOm)
        Me.GrbOm.ForeColor = System.Drawing.Color.White
        Me.GrbOm.Location = New System.Drawing.Point(3, 214)
        Me.GrbOm.Name = "GrbOm"
        Me.GrbOm.Size = New System.Drawing.Size(168, 77)
        Me.GrbOm.TabIndex = 34
        Me.GrbOm.TabStop = False
        Me.GrbOm.Text = "OM"
        Me.GrbOm.Visible = False
        '
        'txbOm
        '
        Me.txbOm.BackColor = System.Drawing.Color.Silver
        Me.txbOm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbOm.Location = New System.Drawing.Point(6, 15)
        Me.txbOm.MaxLength = 150
        Me.txbOm.Multiline = True
        Me.txbOm.Name = "txbOm"
        Me.txbOm.Size = New System.Drawing.Size(156, 56)
        Me.txbOm.TabIndex = 1
        Me.txbOm.Text = "A LiftCom beüzemelve."
        '
        'NumMikrofon
        '
        Me.NumMikrofon.BackColor = System.Drawing.Color.White
        Me.NumMikrofon.Location = New System.Drawing.Point(94, 19)
        Me.NumMikrofon.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumMikrofon.Name = "NumMikrofon"
        Me.NumMikrofon.ReadOnly = True
        Me.NumMikrofon.Size = New System.Drawing.Size(45, 20)
        Me.NumMikrofon.TabIndex = 24
        Me.NumMikrofon.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Érzékenység"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GrbOtelszam
        '
        Me.GrbOtelszam.BackColor = System.Drawing.Color.Black
        Me.GrbOtelszam.Controls.Add(Me.txbOtszam_4)
        Me.GrbOtelszam.Controls.Add(Me.txbOtszam_3)
        Me.GrbOtelszam.Controls.Add(Me.txbOtszam_2)
        Me.GrbOtelszam.Controls.Add(Me.txbOtszam_1)
        Me.GrbOtelszam.Controls.Add(Me.txbOtszam_0)
        Me.GrbOtelszam.ForeColor = System.Drawing.Color.White
        Me.GrbOtelszam.Location = New System.Drawing.Point(3, 64)
        Me.GrbOtelszam.Name = "GrbOtelszam"
        Me.GrbOtelszam.Size = New System.Drawing.Size(168, 148)
        Me.GrbOtelszam.TabIndex = 33
        Me.GrbOtelszam.TabStop = False
        Me.GrbOtelszam.Text = "OT"
        '
        'txbOtszam_4
        '
        Me.txbOtszam_4.BackColor = System.Drawing.Color.Silver
        Me.txbOtszam_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbOtszam_4.Location = New System.Drawing.Point(6, 119)
        Me.txbOtszam_4.MaxLength = 15
        Me.txbOtszam_4.Name = "txbOtszam_4"
        Me.txbOtszam_4.Size = New System.Drawing.Size(150, 20)
        Me.txbOtszam_4.TabIndex = 9
        Me.txbOtszam_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbOtszam_3
        '
        Me.txbOtszam_3.BackColor = System.Drawing.Color.Silver
        Me.txbOtszam_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbOtszam_3.Location = New System.Drawing.Point(6, 93)
        Me.txbOtszam_3.MaxLength = 15
        Me.txbOtszam_3.Name = "txbOtszam_3"
        Me.txbOtszam_3.Size = New System.Drawing.Size(150, 20)
        Me.txbOtszam_3.TabIndex = 8
        Me.txbOtszam_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbOtszam_2
        '
        Me.txbOtszam_2.BackColor = System.Drawing.Color.Silver
        Me.txbOtszam_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbOtszam_2.Location = New System.Drawing.Point(6, 67)
        Me.txbOtszam_2.MaxLength = 15
        Me.txbOtszam_2.Name = "txbOtszam_2"
        Me.txbOtszam_2.Size = New System.Drawing.Size(150, 20)
        Me.txbOtszam_2.TabIndex = 7
        Me.txbOtszam_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbOtszam_1
        '
        Me.txbOtszam_1.BackColor = System.Drawing.Color.Silver
        Me.txbOtszam_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbOtszam_1.Location = New System.Drawing.Point(6, 41)
        Me.txbOtszam_1.MaxLength = 15
        Me.txbOtszam_1.Name = "txbOtszam_1"
        Me.txbOtszam_1.Size = New System.Drawing.Size(150, 20)
        Me.txbOtszam_1.TabIndex = 6
        Me.txbOtszam_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbOtszam_0
        '
        Me.txbOtszam_0.BackColor = System.Drawing.Color.Silver
        Me.txbOtszam_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbOtszam_0.Location = New System.Drawing.Point(6, 15)
        Me.txbOtszam_0.MaxLength = 15
        Me.txbOtszam_0.Name = "txbOtszam_0"
        Me.txbOtszam_0.Size = New System.Drawing.Size(150, 20)
        Me.txbOtszam_0.TabIndex = 5
        Me.txbOtszam_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrbHangszoro
        '
        Me.GrbHangszoro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrbHangszoro.Controls.Add(Me.NumHangszoro)
        Me.GrbHangszoro.Controls.Add(Me.Label2)
        Me.GrbHangszoro.Location = New System.Drawing.Point(18, 8)
        Me.GrbHangszoro.Name = "GrbHangszoro"
        Me.GrbHangszoro.Size = New System.Drawing.Size(175, 40)
        Me.GrbHangszoro.TabIndex = 30
        Me.GrbHangszoro.TabStop = False
        Me.GrbHangszoro.Text = "Hangszóró"
        Me.ToolTip1.SetToolTip(Me.GrbHangszoro, "Hangszóró hangerejének beállítása")
        '
        'NumHangszoro
        '
        Me.NumHangszoro.BackColor = System.Drawing.Color.White
        Me.NumHangszoro.Location = New System.Drawing.Point(94, 14)
        Me.NumHangszoro.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumHangszoro.Name = "NumHangszoro"
        Me.NumHangszoro.ReadOnly = True
        Me.NumHangszoro.Size = New System.Drawing.Size(45, 20)
        Me.NumHangszoro.TabIndex = 24
        Me.NumHangszoro.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Hangerő"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox17.Controls.Add(Me.GroupBox24)
        Me.GroupBox17.Controls.Add(Me.GroupBox8)
        Me.GroupBox17.Controls.Add(Me.GroupBox10)
        Me.GroupBox17.Controls.Add(Me.GroupBox15)
        Me.GroupBox17.Controls.Add(Me.GroupBox13)
        Me.GroupBox17.Location = New System.Drawing.Point(514, 73)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(215, 425)
        Me.GroupBox17.TabIndex = 28
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Hívás korlátozások"
        Me.ToolTip1.SetToolTip(Me.GroupBox17, "Az itt beállított feltételek szerint szűrheti a vészjelzés továbbítását")
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox24.Controls.Add(Me.Label13)
        Me.GroupBox24.Controls.Add(Me.numBeszélgetés)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox24.Location = New System.Drawing.Point(17, 342)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(180, 71)
        Me.GroupBox24.TabIndex = 36
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Beszédkapcsolat időzítése kimenő hívásnál"
        Me.ToolTip1.SetToolTip(Me.GroupBox24, "A vészjelzés után maximum ennyi ideig áll fenn beszédkapcsolat a fülkében ragadt s" & _
                "zemély, és a mentést végző kezelő között")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(110, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "perc"
        '
        'numBeszélgetés
        '
        Me.numBeszélgetés.BackColor = System.Drawing.Color.White
        Me.numBeszélgetés.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.numBeszélgetés.Location = New System.Drawing.Point(62, 33)
        Me.numBeszélgetés.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.numBeszélgetés.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numBeszélgetés.Name = "numBeszélgetés"
        Me.numBeszélgetés.ReadOnly = True
        Me.numBeszélgetés.Size = New System.Drawing.Size(45, 20)
        Me.numBeszélgetés.TabIndex = 24
        Me.numBeszélgetés.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox8.Controls.Add(Me.chkHíváskorlátozás_T)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(17, 22)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(180, 75)
        Me.GroupBox8.TabIndex = 23
        Me.GroupBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox8, "Ha ezt a lehetőséget választja (pipa), akkor a vészjelzést követő" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "első sikeres Contact-Id k" & _
                "ommunikáció után már nem hívja az élőszavas üzenet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "telefonsz" & _
                "ámait.")
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox10.Controls.Add(Me.chkHíváskorlátozás_S)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(17, 103)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(180, 75)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox10, "Ha ezt a lehetőséget választja (pipa), akkor a vészjelzést követő" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "első sikeres Contact-Id k" & _
                "ommunikáció után már nem küld SMS üzenet.")
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox15.Controls.Add(Me.chkHíváskorlátozás_B)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox15.Location = New System.Drawing.Point(17, 261)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(180, 75)
        Me.GroupBox15.TabIndex = 22
        Me.GroupBox15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox15, "Ha ezt a lehetőséget választja (pipa), a vészjelzések elküldése után" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "csak az tud" & _
                "ja visszahívni a készüléket, akinek telefonszáma szerepel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "az értesítendő telefonszámok között.")
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox13.Controls.Add(Me.chkHíváskorlátozás_E)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox13.Location = New System.Drawing.Point(17, 184)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(180, 73)
        Me.GroupBox13.TabIndex = 24
        Me.GroupBox13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox13, resources.GetString("GroupBox13.ToolTip"))
        '
        'grbNyelv
        '
        Me.grbNyelv.BackColor = System.Drawing.Color.Cyan
        Me.grbNyelv.Controls.Add(Me.cmbNyelv)
        Me.grbNyelv.Location = New System.Drawing.Point(6, 6)
        Me.grbNyelv.Name = "grbNyelv"
        Me.grbNyelv.Size = New System.Drawing.Size(792, 38)
        Me.grbNyelv.TabIndex = 37
        Me.grbNyelv.TabStop = False
        Me.grbNyelv.Text = "Language/Nyelv"
        Me.ToolTip1.SetToolTip(Me.grbNyelv, "Kiválaszthatja a program kommunikációs nyelvét")
        '
        'cmbNyelv
        '
        Me.cmbNyelv.BackColor = System.Drawing.Color.White
        Me.cmbNyelv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNyelv.FormattingEnabled = True
        Me.cmbNyelv.Items.AddRange(New Object() {"Magyar", "English"})
        Me.cmbNyelv.Location = New System.Drawing.Point(315, 11)
        Me.cmbNyelv.MaxDropDownItems = 40
        Me.cmbNyelv.Name = "cmbNyelv"
        Me.cmbNyelv.Size = New System.Drawing.Size(159, 21)
        Me.cmbNyelv.TabIndex = 36
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox26.Controls.Add(Me.GrbHangszoro)
        Me.GroupBox26.Controls.Add(Me.GrbMikrofon)
        Me.GroupBox26.Location = New System.Drawing.Point(71, 73)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(211, 425)
        Me.GroupBox26.TabIndex = 37
        Me.GroupBox26.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox26, "Az itt beállított feltételek szerint szűrheti a vészjelzés továbbítását")
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GroupBox6.Controls.Add(Me.GroupBox23)
        Me.GroupBox6.Controls.Add(Me.GroupBox19)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox14)
        Me.GroupBox6.Controls.Add(Me.GroupBox12)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(795, 369)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "                      Bemenet/Kimenetek                                                                           Relé üzemmódja"
        Me.ToolTip1.SetToolTip(Me.GroupBox6, "Itt beállíthatja, hogy az 1-3 Be/Ki-meneti vonalat és a relét mire kívánja hasz" & _
                "nálni.")
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox23.BackgroundImage = My.Resources.Resources.Piros_LED_Magyar
        Me.GroupBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox23.Location = New System.Drawing.Point(151, 194)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(133, 169)
        Me.GroupBox23.TabIndex = 16
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = """R"" (Piros) LED"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox19.BackgroundImage = My.Resources.Resources.Sárga_LED_magyar1
        Me.GroupBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox19.Location = New System.Drawing.Point(151, 19)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(133, 169)
        Me.GroupBox19.TabIndex = 15
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = """Y"" (Sárga) LED"
        Me.ToolTip1.SetToolTip(Me.GroupBox19, resources.GetString("GroupBox19.ToolTip"))
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox7.BackgroundImage = My.Resources.Resources.Zöld_LED_magyar1
        Me.GroupBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 194)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(133, 169)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = """G"" (Zöld) LED"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox14.Controls.Add(Me.grpIdozites)
        Me.GroupBox14.Controls.Add(Me.grpPreferalt)
        Me.GroupBox14.Controls.Add(Me.GroupBox27)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox14.Location = New System.Drawing.Point(291, 19)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(498, 344)
        Me.GroupBox14.TabIndex = 16
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Relé"
        Me.ToolTip1.SetToolTip(Me.GroupBox14, resources.GetString("GroupBox14.ToolTip"))
        '
        'grpIdozites
        '
        Me.grpIdozites.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.grpIdozites.Controls.Add(Me.txbReleidozites)
        Me.grpIdozites.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpIdozites.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpIdozites.Location = New System.Drawing.Point(297, 132)
        Me.grpIdozites.Name = "grpIdozites"
        Me.grpIdozites.Size = New System.Drawing.Size(188, 77)
        Me.grpIdozites.TabIndex = 20
        Me.grpIdozites.TabStop = False
        Me.grpIdozites.Text = "Relé időzítés (másodperc)"
        '
        'txbReleidozites
        '
        Me.txbReleidozites.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txbReleidozites.Location = New System.Drawing.Point(41, 29)
        Me.txbReleidozites.MaxLength = 5
        Me.txbReleidozites.Name = "txbReleidozites"
        Me.txbReleidozites.Size = New System.Drawing.Size(105, 20)
        Me.txbReleidozites.TabIndex = 1
        Me.txbReleidozites.Text = "120"
        Me.txbReleidozites.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpPreferalt
        '
        Me.grpPreferalt.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.grpPreferalt.Controls.Add(Me.butKeres)
        Me.grpPreferalt.Controls.Add(Me.butPrefMegse)
        Me.grpPreferalt.Controls.Add(Me.butPrefRogzites)
        Me.grpPreferalt.Controls.Add(Me.butTelKeres)
        Me.grpPreferalt.Controls.Add(Me.butTelTorol)
        Me.grpPreferalt.Controls.Add(Me.butTelBeir)
        Me.grpPreferalt.Controls.Add(Me.txbPreferalt)
        Me.grpPreferalt.Controls.Add(Me.lstPreferalt)
        Me.grpPreferalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpPreferalt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpPreferalt.Location = New System.Drawing.Point(12, 135)
        Me.grpPreferalt.Name = "grpPreferalt"
        Me.grpPreferalt.Size = New System.Drawing.Size(252, 193)
        Me.grpPreferalt.TabIndex = 19
        Me.grpPreferalt.TabStop = False
        Me.grpPreferalt.Text = "Preferált telefonszámok"
        Me.ToolTip1.SetToolTip(Me.grpPreferalt, "Itt megadhatja azon személyek telefonszámát, akik jogosultak a relé díjmentes kapc" & _
                "solására")
        '
        'butKeres
        '
        Me.butKeres.Location = New System.Drawing.Point(43, 42)
        Me.butKeres.Name = "butKeres"
        Me.butKeres.Size = New System.Drawing.Size(69, 26)
        Me.butKeres.TabIndex = 7
        Me.butKeres.Text = "Keres"
        Me.butKeres.UseVisualStyleBackColor = True
        Me.butKeres.Visible = False
        '
        'butPrefMegse
        '
        Me.butPrefMegse.Location = New System.Drawing.Point(81, 42)
        Me.butPrefMegse.Name = "butPrefMegse"
        Me.butPrefMegse.Size = New System.Drawing.Size(69, 26)
        Me.butPrefMegse.TabIndex = 6
        Me.butPrefMegse.Text = "Mégse"
        Me.butPrefMegse.UseVisualStyleBackColor = True
        Me.butPrefMegse.Visible = False
        '
        'butPrefRogzites
        '
        Me.butPrefRogzites.Location = New System.Drawing.Point(6, 42)
        Me.butPrefRogzites.Name = "butPrefRogzites"
        Me.butPrefRogzites.Size = New System.Drawing.Size(69, 26)
        Me.butPrefRogzites.TabIndex = 5
        Me.butPrefRogzites.Text = "Rögzítés"
        Me.butPrefRogzites.UseVisualStyleBackColor = True
        Me.butPrefRogzites.Visible = False
        '
        'butTelKeres
        '
        Me.butTelKeres.Location = New System.Drawing.Point(159, 139)
        Me.butTelKeres.Name = "butTelKeres"
        Me.butTelKeres.Size = New System.Drawing.Size(87, 39)
        Me.butTelKeres.TabIndex = 4
        Me.butTelKeres.Text = "Telefonszám keresés"
        Me.butTelKeres.UseVisualStyleBackColor = True
        '
        'butTelTorol
        '
        Me.butTelTorol.Location = New System.Drawing.Point(159, 82)
        Me.butTelTorol.Name = "butTelTorol"
        Me.butTelTorol.Size = New System.Drawing.Size(87, 39)
        Me.butTelTorol.TabIndex = 3
        Me.butTelTorol.Text = "Telefonszám törlés"
        Me.butTelTorol.UseVisualStyleBackColor = True
        '
        'butTelBeir
        '
        Me.butTelBeir.Location = New System.Drawing.Point(159, 19)
        Me.butTelBeir.Name = "butTelBeir"
        Me.butTelBeir.Size = New System.Drawing.Size(87, 39)
        Me.butTelBeir.TabIndex = 2
        Me.butTelBeir.Text = "Telefonszám hozzáadás"
        Me.butTelBeir.UseVisualStyleBackColor = True
        '
        'txbPreferalt
        '
        Me.txbPreferalt.BackColor = System.Drawing.Color.GreenYellow
        Me.txbPreferalt.Location = New System.Drawing.Point(6, 16)
        Me.txbPreferalt.MaxLength = 15
        Me.txbPreferalt.Name = "txbPreferalt"
        Me.txbPreferalt.Size = New System.Drawing.Size(147, 20)
        Me.txbPreferalt.TabIndex = 1
        Me.txbPreferalt.Visible = False
        '
        'lstPreferalt
        '
        Me.lstPreferalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lstPreferalt.FormattingEnabled = True
        Me.lstPreferalt.ItemHeight = 15
        Me.lstPreferalt.Location = New System.Drawing.Point(6, 16)
        Me.lstPreferalt.Name = "lstPreferalt"
        Me.lstPreferalt.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstPreferalt.Size = New System.Drawing.Size(147, 169)
        Me.lstPreferalt.TabIndex = 0
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GroupBox27.Controls.Add(Me.radReléPreferált)
        Me.GroupBox27.Controls.Add(Me.radReléRiasztó)
        Me.GroupBox27.Controls.Add(Me.radReléBeKi)
        Me.GroupBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox27.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(479, 92)
        Me.GroupBox27.TabIndex = 14
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Funkció"
        Me.ToolTip1.SetToolTip(Me.GroupBox27, resources.GetString("GroupBox27.ToolTip"))
        '
        'radReléPreferált
        '
        Me.radReléPreferált.AutoSize = True
        Me.radReléPreferált.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.radReléPreferált.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.radReléPreferált.ForeColor = System.Drawing.Color.Black
        Me.radReléPreferált.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radReléPreferált.Location = New System.Drawing.Point(6, 63)
        Me.radReléPreferált.Name = "radReléPreferált"
        Me.radReléPreferált.Size = New System.Drawing.Size(468, 17)
        Me.radReléPreferált.TabIndex = 2
        Me.radReléPreferált.Text = "Preferált telefonszámról felhívva, a beállított ideig  bekapcsol, majd kikapcsol"
        Me.radReléPreferált.UseVisualStyleBackColor = True
        '
        'radReléRiasztó
        '
        Me.radReléRiasztó.AutoSize = True
        Me.radReléRiasztó.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.radReléRiasztó.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.radReléRiasztó.ForeColor = System.Drawing.Color.Black
        Me.radReléRiasztó.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radReléRiasztó.Location = New System.Drawing.Point(6, 40)
        Me.radReléRiasztó.Name = "radReléRiasztó"
        Me.radReléRiasztó.Size = New System.Drawing.Size(448, 17)
        Me.radReléRiasztó.TabIndex = 1
        Me.radReléRiasztó.Text = "Vészhíváskor a relé a"" Relé időzítés"" időtartamára meghúz, majd elenged."
        Me.radReléRiasztó.UseVisualStyleBackColor = True
        '
        'radReléBeKi
        '
        Me.radReléBeKi.AutoSize = True
        Me.radReléBeKi.BackColor = System.Drawing.Color.Transparent
        Me.radReléBeKi.Checked = True
        Me.radReléBeKi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.radReléBeKi.ForeColor = System.Drawing.Color.Black
        Me.radReléBeKi.ImageIndex = 0
        Me.radReléBeKi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radReléBeKi.Location = New System.Drawing.Point(6, 19)
        Me.radReléBeKi.Name = "radReléBeKi"
        Me.radReléBeKi.Size = New System.Drawing.Size(334, 17)
        Me.radReléBeKi.TabIndex = 0
        Me.radReléBeKi.TabStop = True
        Me.radReléBeKi.Text = "Vezérlés, SMS paranccsal tartósan BE/KI kapcsolható"
        Me.radReléBeKi.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox12.BackgroundImage = My.Resources.Resources.PGM_Nyomógomb_Angol
        Me.GroupBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(133, 169)
        Me.GroupBox12.TabIndex = 9
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = """PGM"" bemenet"
        Me.ToolTip1.SetToolTip(Me.GroupBox12, resources.GetString("GroupBox12.ToolTip"))
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.LightGreen
        Me.GroupBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox30.Controls.Add(Me.SIMtörlés)
        Me.GroupBox30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox30.Location = New System.Drawing.Point(454, 15)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(239, 132)
        Me.GroupBox30.TabIndex = 10
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "A SIM-kártyán lévő SMS-ek törlése"
        Me.ToolTip1.SetToolTip(Me.GroupBox30, "Itt lehetősége van a SIM kártyán lévő összes 'Kimenő SMS' törlésére." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ez aján" & _
                "lott új kártya vásárlása esetén, hogy a rajta lévő 'Reklám SMS'-ek" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ne kerüljenek továbbításra.")
        '
        'SIMtörlés
        '
        Me.SIMtörlés.BackColor = System.Drawing.Color.White
        Me.SIMtörlés.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SIMtörlés.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SIMtörlés.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SIMtörlés.Location = New System.Drawing.Point(74, 54)
        Me.SIMtörlés.Name = "SIMtörlés"
        Me.SIMtörlés.Size = New System.Drawing.Size(101, 27)
        Me.SIMtörlés.TabIndex = 1
        Me.SIMtörlés.Text = "Törlés"
        Me.SIMtörlés.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGreen
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox1.Controls.Add(Me.butTérerőMérés)
        Me.GroupBox1.Controls.Add(Me.txbFeszültség)
        Me.GroupBox1.Controls.Add(Me.txbTérerő)
        Me.GroupBox1.Controls.Add(Me.labFeszültség)
        Me.GroupBox1.Controls.Add(Me.labTérerő)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(109, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(339, 132)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Térerő, tápfeszültség teszt"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "A 'Teszt' gomb megnyomásával kipróbálhatja, hogy üzemképes-e a készülék")
        '
        'butTérerőMérés
        '
        Me.butTérerőMérés.ForeColor = System.Drawing.Color.Black
        Me.butTérerőMérés.Location = New System.Drawing.Point(117, 26)
        Me.butTérerőMérés.Name = "butTérerőMérés"
        Me.butTérerőMérés.Size = New System.Drawing.Size(101, 31)
        Me.butTérerőMérés.TabIndex = 11
        Me.butTérerőMérés.Text = "Teszt"
        Me.butTérerőMérés.UseVisualStyleBackColor = True
        '
        'txbFeszültség
        '
        Me.txbFeszültség.BackColor = System.Drawing.Color.White
        Me.txbFeszültség.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbFeszültség.Location = New System.Drawing.Point(142, 91)
        Me.txbFeszültség.Name = "txbFeszültség"
        Me.txbFeszültség.ReadOnly = True
        Me.txbFeszültség.Size = New System.Drawing.Size(51, 22)
        Me.txbFeszültség.TabIndex = 10
        Me.txbFeszültség.Text = "?"
        Me.txbFeszültség.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbTérerő
        '
        Me.txbTérerő.BackColor = System.Drawing.Color.White
        Me.txbTérerő.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbTérerő.Location = New System.Drawing.Point(142, 63)
        Me.txbTérerő.Name = "txbTérerő"
        Me.txbTérerő.ReadOnly = True
        Me.txbTérerő.Size = New System.Drawing.Size(51, 22)
        Me.txbTérerő.TabIndex = 9
        Me.txbTérerő.Text = "?"
        Me.txbTérerő.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labFeszültség
        '
        Me.labFeszültség.AutoSize = True
        Me.labFeszültség.ForeColor = System.Drawing.Color.Black
        Me.labFeszültség.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labFeszültség.Location = New System.Drawing.Point(199, 96)
        Me.labFeszültség.Name = "labFeszültség"
        Me.labFeszültség.Size = New System.Drawing.Size(29, 13)
        Me.labFeszültség.TabIndex = 8
        Me.labFeszültség.Text = "Volt"
        '
        'labTérerő
        '
        Me.labTérerő.AutoSize = True
        Me.labTérerő.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.labTérerő.ForeColor = System.Drawing.Color.Black
        Me.labTérerő.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labTérerő.Location = New System.Drawing.Point(199, 66)
        Me.labTérerő.Name = "labTérerő"
        Me.labTérerő.Size = New System.Drawing.Size(19, 15)
        Me.labTérerő.TabIndex = 7
        Me.labTérerő.Text = "%"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGreen
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(57, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 22)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Feszültség"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGreen
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(54, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 22)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Térerő"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrpTelefonszámok
        '
        Me.GrpTelefonszámok.BackColor = System.Drawing.Color.Maroon
        Me.GrpTelefonszámok.Controls.Add(Me.grpFelügyeletiKözpont)
        Me.GrpTelefonszámok.Controls.Add(Me.grpÉlőszavasÜzenet)
        Me.GrpTelefonszámok.Controls.Add(Me.grpSMS)
        Me.GrpTelefonszámok.Location = New System.Drawing.Point(6, 139)
        Me.GrpTelefonszámok.Name = "GrpTelefonszámok"
        Me.GrpTelefonszámok.Size = New System.Drawing.Size(795, 389)
        Me.GrpTelefonszámok.TabIndex = 16
        Me.GrpTelefonszámok.TabStop = False
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 10000
        Me.ToolTip2.BackColor = System.Drawing.Color.Red
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ReshowDelay = 100
        '
        'ButNomtatás
        '
        Me.ButNomtatás.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButNomtatás.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButNomtatás.Image = CType(resources.GetObject("ButNomtatás.Image"), System.Drawing.Image)
        Me.ButNomtatás.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButNomtatás.Location = New System.Drawing.Point(498, 4)
        Me.ButNomtatás.Name = "ButNomtatás"
        Me.ButNomtatás.Size = New System.Drawing.Size(92, 28)
        Me.ButNomtatás.TabIndex = 22
        Me.ButNomtatás.Text = "Nyomtatás"
        Me.ButNomtatás.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.ButNomtatás, "Kinyomtatja az eseménynaplót")
        Me.ButNomtatás.UseVisualStyleBackColor = False
        Me.ButNomtatás.Visible = False
        '
        'ButAlapbeállítás
        '
        Me.ButAlapbeállítás.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButAlapbeállítás.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButAlapbeállítás.Image = CType(resources.GetObject("ButAlapbeállítás.Image"), System.Drawing.Image)
        Me.ButAlapbeállítás.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButAlapbeállítás.Location = New System.Drawing.Point(175, 4)
        Me.ButAlapbeállítás.Name = "ButAlapbeállítás"
        Me.ButAlapbeállítás.Size = New System.Drawing.Size(145, 28)
        Me.ButAlapbeállítás.TabIndex = 21
        Me.ButAlapbeállítás.Text = "Alapbeállítás"
        Me.ToolTip2.SetToolTip(Me.ButAlapbeállítás, "Ha egy 'Szűz készülék'-et kíván létrehozni, itt törölheti az összes beállítást")
        Me.ButAlapbeállítás.UseVisualStyleBackColor = False
        '
        'ButSegitseg
        '
        Me.ButSegitseg.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButSegitseg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButSegitseg.Image = CType(resources.GetObject("ButSegitseg.Image"), System.Drawing.Image)
        Me.ButSegitseg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButSegitseg.Location = New System.Drawing.Point(672, 4)
        Me.ButSegitseg.Name = "ButSegitseg"
        Me.ButSegitseg.Size = New System.Drawing.Size(146, 28)
        Me.ButSegitseg.TabIndex = 19
        Me.ButSegitseg.Text = "Segítség bekapcsolása"
        Me.ButSegitseg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.ButSegitseg, "Segít értelmezni a bejegyzéseket." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kapcsoja be, és vigye a kur" & _
                "zort az értelmezni kívánt szöveg fölé." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Ha má" & _
                "r túlságosan zavaró, kapcsolja ki.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ButSegitseg.UseVisualStyleBackColor = False
        '
        'ButFeltoltes
        '
        Me.ButFeltoltes.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButFeltoltes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButFeltoltes.Image = CType(resources.GetObject("ButFeltoltes.Image"), System.Drawing.Image)
        Me.ButFeltoltes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButFeltoltes.Location = New System.Drawing.Point(412, 4)
        Me.ButFeltoltes.Name = "ButFeltoltes"
        Me.ButFeltoltes.Size = New System.Drawing.Size(80, 28)
        Me.ButFeltoltes.TabIndex = 18
        Me.ButFeltoltes.Text = "Feltöltés"
        Me.ButFeltoltes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.ButFeltoltes, "Feltölti a 'LiftCom'-ba a szerkesztő tartalmát")
        Me.ButFeltoltes.UseVisualStyleBackColor = False
        '
        'ButLetoltes
        '
        Me.ButLetoltes.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButLetoltes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButLetoltes.Image = CType(resources.GetObject("ButLetoltes.Image"), System.Drawing.Image)
        Me.ButLetoltes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButLetoltes.Location = New System.Drawing.Point(326, 4)
        Me.ButLetoltes.Name = "ButLetoltes"
        Me.ButLetoltes.Size = New System.Drawing.Size(80, 28)
        Me.ButLetoltes.TabIndex = 17
        Me.ButLetoltes.Text = "Letöltés"
        Me.ButLetoltes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.ButLetoltes, "Letölti a 'LiftCom' tartalmát a szerkesztőbe")
        Me.ButLetoltes.UseVisualStyleBackColor = False
        '
        'ButMentes
        '
        Me.ButMentes.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButMentes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButMentes.Image = CType(resources.GetObject("ButMentes.Image"), System.Drawing.Image)
        Me.ButMentes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButMentes.Location = New System.Drawing.Point(100, 4)
        Me.ButMentes.Name = "ButMentes"
        Me.ButMentes.Size = New System.Drawing.Size(69, 28)
        Me.ButMentes.TabIndex = 16
        Me.ButMentes.Text = "Mentés"
        Me.ButMentes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.ButMentes, "Elmenti az aktuális beállítást")
        Me.ButMentes.UseVisualStyleBackColor = False
        '
        'ButMegnyitas
        '
        Me.ButMegnyitas.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButMegnyitas.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButMegnyitas.Image = CType(resources.GetObject("ButMegnyitas.Image"), System.Drawing.Image)
        Me.ButMegnyitas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButMegnyitas.Location = New System.Drawing.Point(14, 4)
        Me.ButMegnyitas.Name = "ButMegnyitas"
        Me.ButMegnyitas.Size = New System.Drawing.Size(80, 28)
        Me.ButMegnyitas.TabIndex = 14
        Me.ButMegnyitas.Text = "Megnyitás"
        Me.ButMegnyitas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip2.SetToolTip(Me.ButMegnyitas, "Megnyit egy korábban elmentett beállítást")
        Me.ButMegnyitas.UseVisualStyleBackColor = False
        '
        'tabAlap
        '
        Me.tabAlap.Controls.Add(Me.TapPage0)
        Me.tabAlap.Controls.Add(Me.TabPage1)
        Me.tabAlap.Controls.Add(Me.TabPage2)
        Me.tabAlap.Controls.Add(Me.tbpEgyéb)
        Me.tabAlap.Controls.Add(Me.tabEsemény)
        Me.tabAlap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tabAlap.Location = New System.Drawing.Point(9, 38)
        Me.tabAlap.Name = "tabAlap"
        Me.tabAlap.SelectedIndex = 0
        Me.tabAlap.Size = New System.Drawing.Size(816, 559)
        Me.tabAlap.TabIndex = 20
        Me.tabAlap.TabStop = False
        '
        'TapPage0
        '
        Me.TapPage0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TapPage0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TapPage0.Controls.Add(Me.GrpTelefonszámok)
        Me.TapPage0.Controls.Add(Me.grbIndítóBemenet)
        Me.TapPage0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TapPage0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TapPage0.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TapPage0.Location = New System.Drawing.Point(4, 22)
        Me.TapPage0.Name = "TapPage0"
        Me.TapPage0.Padding = New System.Windows.Forms.Padding(3)
        Me.TapPage0.Size = New System.Drawing.Size(808, 533)
        Me.TapPage0.TabIndex = 0
        Me.TapPage0.Text = "  Indító,  leállító bemenetek programozása  "
        Me.TapPage0.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(808, 533)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "  BE/KI-meneti vonalak, relé programozása  "
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPage2.Controls.Add(Me.GroupBox30)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(808, 533)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "  GSM  "
        '
        'tbpEgyéb
        '
        Me.tbpEgyéb.BackColor = System.Drawing.Color.SeaGreen
        Me.tbpEgyéb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbpEgyéb.Controls.Add(Me.GroupBox26)
        Me.tbpEgyéb.Controls.Add(Me.grbNyelv)
        Me.tbpEgyéb.Controls.Add(Me.GroupBox20)
        Me.tbpEgyéb.Controls.Add(Me.GroupBox17)
        Me.tbpEgyéb.Location = New System.Drawing.Point(4, 22)
        Me.tbpEgyéb.Name = "tbpEgyéb"
        Me.tbpEgyéb.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpEgyéb.Size = New System.Drawing.Size(808, 533)
        Me.tbpEgyéb.TabIndex = 3
        Me.tbpEgyéb.Text = "  Egyéb beállítások  "
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox20.Controls.Add(Me.grbJelszó)
        Me.GroupBox20.Controls.Add(Me.GroupBox4)
        Me.GroupBox20.Controls.Add(Me.GroupBox11)
        Me.GroupBox20.Controls.Add(Me.GroupBox9)
        Me.GroupBox20.Location = New System.Drawing.Point(292, 73)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(211, 425)
        Me.GroupBox20.TabIndex = 29
        Me.GroupBox20.TabStop = False
        '
        'tabEsemény
        '
        Me.tabEsemény.Controls.Add(Me.lsvEseménynapló)
        Me.tabEsemény.Location = New System.Drawing.Point(4, 22)
        Me.tabEsemény.Name = "tabEsemény"
        Me.tabEsemény.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEsemény.Size = New System.Drawing.Size(808, 533)
        Me.tabEsemény.TabIndex = 4
        Me.tabEsemény.Text = " Eseménynapló"
        Me.tabEsemény.UseVisualStyleBackColor = True
        '
        'lsvEseménynapló
        '
        Me.lsvEseménynapló.BackColor = System.Drawing.Color.White
        Me.lsvEseménynapló.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lsvEseménynapló.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lsvEseménynapló.FullRowSelect = True
        Me.lsvEseménynapló.GridLines = True
        Me.lsvEseménynapló.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvEseménynapló.HideSelection = False
        Me.lsvEseménynapló.Location = New System.Drawing.Point(3, 6)
        Me.lsvEseménynapló.Name = "lsvEseménynapló"
        Me.lsvEseménynapló.Size = New System.Drawing.Size(799, 518)
        Me.lsvEseménynapló.TabIndex = 1
        Me.lsvEseménynapló.UseCompatibleStateImageBehavior = False
        Me.lsvEseménynapló.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Dátum-idő:"
        Me.ColumnHeader1.Width = 99
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Esemény leírása:"
        Me.ColumnHeader2.Width = 491
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Telefonszám:"
        Me.ColumnHeader3.Width = 104
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "SMS szám:"
        Me.ColumnHeader4.Width = 97
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'sptSorosPort
        '
        Me.sptSorosPort.BaudRate = 19200
        If Type.GetType("Mono.Runtime") Is Nothing Then Me.sptSorosPort.DiscardNull = True ' Mono's SerialPort throws NotImplementedException here
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'frmLiftCom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(833, 603)
        Me.Controls.Add(Me.ButNomtatás)
        Me.Controls.Add(Me.ButAlapbeállítás)
        Me.Controls.Add(Me.tabAlap)
        Me.Controls.Add(Me.ButSegitseg)
        Me.Controls.Add(Me.ButFeltoltes)
        Me.Controls.Add(Me.ButLetoltes)
        Me.Controls.Add(Me.ButMentes)
        Me.Controls.Add(Me.ButMegnyitas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLiftCom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.grpFelügyeletiKözpont.ResumeLayout(False)
        Me.grpNyitáskód.ResumeLayout(False)
        Me.grpNyitáskód.PerformLayout()
        Me.GrpÜgyfélazonosító.ResumeLayout(False)
        Me.GrpÜgyfélazonosító.PerformLayout()
        Me.GrpFelügyelet1.ResumeLayout(False)
        Me.GrpFelügyelet1.PerformLayout()
        Me.grpÉlőszavasÜzenet.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.grbIndítóBemenet.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.grbÉletjel.ResumeLayout(False)
        Me.grbÉletjel.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.NumSzövegIsmétlésszám, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.grbJelszó.ResumeLayout(False)
        Me.grbJelszó.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.grpSMS.ResumeLayout(False)
        Me.GrbMikrofon.ResumeLayout(False)
        Me.GrbÁlca.ResumeLayout(False)
        Me.GrbÁlca.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrbFix.ResumeLayout(False)
        Me.GrbFix.PerformLayout()
        Me.GrbQuit.ResumeLayout(False)
        CType(Me.NumQuit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrbOm.ResumeLayout(False)
        Me.GrbOm.PerformLayout()
        CType(Me.NumMikrofon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrbOtelszam.ResumeLayout(False)
        Me.GrbOtelszam.PerformLayout()
        Me.GrbHangszoro.ResumeLayout(False)
        CType(Me.NumHangszoro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.numBeszélgetés, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.grbNyelv.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.grpIdozites.ResumeLayout(False)
        Me.grpIdozites.PerformLayout()
        Me.grpPreferalt.ResumeLayout(False)
        Me.grpPreferalt.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GrpTelefonszámok.ResumeLayout(False)
        Me.tabAlap.ResumeLayout(False)
        Me.TapPage0.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.tbpEgyéb.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.tabEsemény.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
