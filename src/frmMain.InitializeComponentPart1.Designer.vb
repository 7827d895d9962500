Imports ComponentFactory.Krypton.Toolkit

Partial Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        Me.components = New System.ComponentModel.Container()
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.kpPallete = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.msMenu = New System.Windows.Forms.MenuStrip()
        Me.tsmiMostrar = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiGasesNobres = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiNaoMetais = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSemimetais = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAjuda = New System.Windows.Forms.ToolStripMenuItem()
        Me.kpBack = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.khp4 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khp3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khp2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khp1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg6 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg5 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg4 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khp7_2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khp6_2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khp7 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khp6 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khp5 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg18 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg17 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg16 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg15 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg14 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg13 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg12 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg11 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg10 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg9 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg8 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.khg7 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.kbTh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbLr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbFm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbNo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbMd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbEs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCf = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbBk = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbPu = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbAm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbAc = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbPa = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbNp = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbU = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbLu = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbEr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbYb = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbTm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbHo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbDy = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbTb = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbSm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbGd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbEu = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbLa = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbPr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbPm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbNd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbActinids = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbLanthanids = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbAt = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbI = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbBr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbNe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbRn = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbXe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbKr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbAr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCl = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbS = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbP = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbSi = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbAl = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbF = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbO = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbN = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbC = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbPo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbTe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbTl = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbBi = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbSb = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbPb = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbSn = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbIn = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCn = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbHg = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbZn = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbSe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbAu = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbAg = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCu = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbAs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbGe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbGa = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbPt = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbPd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbBh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbRe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbIr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbRh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbHs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbOs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbRu = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbTc = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbRa = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbRf = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbHf = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbBe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbSg = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbW = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbMo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbNi = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbDb = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbTa = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbNb = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbV = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCa = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbMg = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbBa = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbSr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbZr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbTi = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbFe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbY = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbSc = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbMn = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbFr = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbCs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbRb = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbNa = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbLi = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbH = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tsmiActinideos = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLantanideos = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiMetaisAlcalinos = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiMetaisAlcalinoTerrosos = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiMetaisDeTransicao = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiWebSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.kbHe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ttTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.kbMt = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbDs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kbRg = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.msMenu.SuspendLayout()
        CType(Me.kpBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kpBack.SuspendLayout()
        Me.SuspendLayout()
        '
        'msMenu
        '
        Me.msMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiMostrar, Me.tsmiAjuda})
        Me.msMenu.Location = New System.Drawing.Point(0, 0)
        Me.msMenu.Name = "msMenu"
        Me.msMenu.Size = New System.Drawing.Size(775, 24)
        Me.msMenu.TabIndex = 0
        '
        'tsmiMostrar
        '
        Me.tsmiMostrar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiGasesNobres, Me.tsmiNaoMetais, Me.tsmiSemimetais, Me.tsmiMetaisAlcalinos, Me.tsmiMetaisAlcalinoTerrosos, Me.tsmiMetaisDeTransicao, Me.tsmiLantanideos, Me.tsmiActinideos})
        Me.tsmiMostrar.Name = "tsmiMostrar"
        Me.tsmiMostrar.Size = New System.Drawing.Size(62, 20)
        Me.tsmiMostrar.Text = "Mostrar"
        '
        'tsmiGasesNobres
        '
        Me.tsmiGasesNobres.Checked = True
        Me.tsmiGasesNobres.CheckOnClick = True
        Me.tsmiGasesNobres.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiGasesNobres.Name = "tsmiGasesNobres"
        Me.tsmiGasesNobres.Size = New System.Drawing.Size(224, 22)
        Me.tsmiGasesNobres.Text = "Gases Nobres"
        '
        'tsmiNaoMetais
        '
        Me.tsmiNaoMetais.Checked = True
        Me.tsmiNaoMetais.CheckOnClick = True
        Me.tsmiNaoMetais.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiNaoMetais.Name = "tsmiNaoMetais"
        Me.tsmiNaoMetais.Size = New System.Drawing.Size(224, 22)
        Me.tsmiNaoMetais.Text = "Não Metais"
        '
        'tsmiSemimetais
        '
        Me.tsmiSemimetais.Checked = True
        Me.tsmiSemimetais.CheckOnClick = True
        Me.tsmiSemimetais.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiSemimetais.Name = "tsmiSemimetais"
        Me.tsmiSemimetais.Size = New System.Drawing.Size(224, 22)
        Me.tsmiSemimetais.Text = "Semimetais"
        '
        'tsmiMetaisAlcalinos
        '
        Me.tsmiMetaisAlcalinos.Checked = True
        Me.tsmiMetaisAlcalinos.CheckOnClick = True
        Me.tsmiMetaisAlcalinos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiMetaisAlcalinos.Name = "tsmiMetaisAlcalinos"
        Me.tsmiMetaisAlcalinos.Size = New System.Drawing.Size(224, 22)
        Me.tsmiMetaisAlcalinos.Text = "Metais Alcalinos"
        '
        'tsmiMetaisAlcalinoTerrosos
        '
        Me.tsmiMetaisAlcalinoTerrosos.Checked = True
        Me.tsmiMetaisAlcalinoTerrosos.CheckOnClick = True
        Me.tsmiMetaisAlcalinoTerrosos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiMetaisAlcalinoTerrosos.Name = "tsmiMetaisAlcalinoTerrosos"
        Me.tsmiMetaisAlcalinoTerrosos.Size = New System.Drawing.Size(224, 22)
        Me.tsmiMetaisAlcalinoTerrosos.Text = "Metais Alcalino-Terrosos"
        '
        'tsmiMetaisDeTransicao
        '
        Me.tsmiMetaisDeTransicao.Checked = True
        Me.tsmiMetaisDeTransicao.CheckOnClick = True
        Me.tsmiMetaisDeTransicao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiMetaisDeTransicao.Name = "tsmiMetaisDeTransicao"
        Me.tsmiMetaisDeTransicao.Size = New System.Drawing.Size(224, 22)
        Me.tsmiMetaisDeTransicao.Text = "Metais de Transição"
        '
        'tsmiLantanideos
        '
        Me.tsmiLantanideos.Checked = True
        Me.tsmiLantanideos.CheckOnClick = True
        Me.tsmiLantanideos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiLantanideos.Name = "tsmiLantanideos"
        Me.tsmiLantanideos.Size = New System.Drawing.Size(224, 22)
        Me.tsmiLantanideos.Text = "Lantanídeos"
        '
        'tsmiActinideos
        '
        Me.tsmiActinideos.Checked = True
        Me.tsmiActinideos.CheckOnClick = True
        Me.tsmiActinideos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiActinideos.Name = "tsmiActinideos"
        Me.tsmiActinideos.Size = New System.Drawing.Size(224, 22)
        Me.tsmiActinideos.Text = "Actinídeos"
        '
        'tsmiAjuda
        '
        Me.tsmiAjuda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiWebSite, Me.tsmiAbout})
        Me.tsmiAjuda.Name = "tsmiAjuda"
        Me.tsmiAjuda.Size = New System.Drawing.Size(50, 20)
        Me.tsmiAjuda.Text = "Ajuda"
        '
        'tsmiWebSite
        '
        Me.tsmiWebSite.Name = "tsmiWebSite"
        Me.tsmiWebSite.Size = New System.Drawing.Size(211, 22)
        Me.tsmiWebSite.Text = "Website"
        '
        'tsmiAbout
        '
        Me.tsmiAbout.Name = "tsmiAbout"
        Me.tsmiAbout.Size = New System.Drawing.Size(211, 22)
        Me.tsmiAbout.Text = "Sobre a Tabela Periódica"
        '
        'kpBack
        '
        Me.kpBack.Controls.Add(Me.khp4)
        Me.kpBack.Controls.Add(Me.khp3)
        Me.kpBack.Controls.Add(Me.khp2)
        Me.kpBack.Controls.Add(Me.khp1)
        Me.kpBack.Controls.Add(Me.khg6)
        Me.kpBack.Controls.Add(Me.khg5)
        Me.kpBack.Controls.Add(Me.khg4)
        Me.kpBack.Controls.Add(Me.khg3)
        Me.kpBack.Controls.Add(Me.khg2)
        Me.kpBack.Controls.Add(Me.khg1)
        Me.kpBack.Controls.Add(Me.khp7_2)
        Me.kpBack.Controls.Add(Me.khp6_2)
        Me.kpBack.Controls.Add(Me.khp7)
        Me.kpBack.Controls.Add(Me.khp6)
        Me.kpBack.Controls.Add(Me.khp5)
        Me.kpBack.Controls.Add(Me.khg18)
        Me.kpBack.Controls.Add(Me.khg17)
        Me.kpBack.Controls.Add(Me.khg16)
        Me.kpBack.Controls.Add(Me.khg15)
        Me.kpBack.Controls.Add(Me.khg14)
        Me.kpBack.Controls.Add(Me.khg13)
        Me.kpBack.Controls.Add(Me.khg12)
        Me.kpBack.Controls.Add(Me.khg11)
        Me.kpBack.Controls.Add(Me.khg10)
        Me.kpBack.Controls.Add(Me.khg9)
        Me.kpBack.Controls.Add(Me.khg8)
        Me.kpBack.Controls.Add(Me.khg7)
        Me.kpBack.Controls.Add(Me.kbTh)
        Me.kpBack.Controls.Add(Me.kbLr)
        Me.kpBack.Controls.Add(Me.kbFm)
        Me.kpBack.Controls.Add(Me.kbNo)
        Me.kpBack.Controls.Add(Me.kbMd)
        Me.kpBack.Controls.Add(Me.kbEs)
        Me.kpBack.Controls.Add(Me.kbCf)
        Me.kpBack.Controls.Add(Me.kbBk)
        Me.kpBack.Controls.Add(Me.kbPu)
        Me.kpBack.Controls.Add(Me.kbCm)
        Me.kpBack.Controls.Add(Me.kbAm)
        Me.kpBack.Controls.Add(Me.kbAc)
        Me.kpBack.Controls.Add(Me.kbPa)
        Me.kpBack.Controls.Add(Me.kbNp)
        Me.kpBack.Controls.Add(Me.kbU)
        Me.kpBack.Controls.Add(Me.kbCe)
        Me.kpBack.Controls.Add(Me.kbLu)
        Me.kpBack.Controls.Add(Me.kbEr)
        Me.kpBack.Controls.Add(Me.kbYb)
        Me.kpBack.Controls.Add(Me.kbTm)
        Me.kpBack.Controls.Add(Me.kbHo)
        Me.kpBack.Controls.Add(Me.kbDy)
        Me.kpBack.Controls.Add(Me.kbTb)
        Me.kpBack.Controls.Add(Me.kbSm)
        Me.kpBack.Controls.Add(Me.kbGd)
        Me.kpBack.Controls.Add(Me.kbEu)
        Me.kpBack.Controls.Add(Me.kbLa)
        Me.kpBack.Controls.Add(Me.kbPr)
        Me.kpBack.Controls.Add(Me.kbPm)
        Me.kpBack.Controls.Add(Me.kbNd)
        Me.kpBack.Controls.Add(Me.kbActinids)
        Me.kpBack.Controls.Add(Me.kbLanthanids)
        Me.kpBack.Controls.Add(Me.kbAt)
        Me.kpBack.Controls.Add(Me.kbI)
        Me.kpBack.Controls.Add(Me.kbBr)
        Me.kpBack.Controls.Add(Me.kbNe)
        Me.kpBack.Controls.Add(Me.kbRn)
        Me.kpBack.Controls.Add(Me.kbXe)
        Me.kpBack.Controls.Add(Me.kbKr)
        Me.kpBack.Controls.Add(Me.kbAr)
        Me.kpBack.Controls.Add(Me.kbCl)
        Me.kpBack.Controls.Add(Me.kbS)
        Me.kpBack.Controls.Add(Me.kbP)
        Me.kpBack.Controls.Add(Me.kbSi)
        Me.kpBack.Controls.Add(Me.kbAl)
        Me.kpBack.Controls.Add(Me.kbB)
        Me.kpBack.Controls.Add(Me.kbF)
        Me.kpBack.Controls.Add(Me.kbO)
        Me.kpBack.Controls.Add(Me.kbN)
        Me.kpBack.Controls.Add(Me.kbC)
        Me.kpBack.Controls.Add(Me.kbPo)
        Me.kpBack.Controls.Add(Me.kbTe)
        Me.kpBack.Controls.Add(Me.kbTl)
        Me.kpBack.Controls.Add(Me.kbBi)
        Me.kpBack.Controls.Add(Me.kbSb)
        Me.kpBack.Controls.Add(Me.kbPb)
        Me.kpBack.Controls.Add(Me.kbSn)
        Me.kpBack.Controls.Add(Me.kbIn)
        Me.kpBack.Controls.Add(Me.kbCn)
        Me.kpBack.Controls.Add(Me.kbHg)
        Me.kpBack.Controls.Add(Me.kbCd)
        Me.kpBack.Controls.Add(Me.kbZn)
        Me.kpBack.Controls.Add(Me.kbSe)
        Me.kpBack.Controls.Add(Me.kbAu)
        Me.kpBack.Controls.Add(Me.kbAg)
        Me.kpBack.Controls.Add(Me.kbCu)
        Me.kpBack.Controls.Add(Me.kbAs)
        Me.kpBack.Controls.Add(Me.kbGe)
        Me.kpBack.Controls.Add(Me.kbGa)
        Me.kpBack.Controls.Add(Me.kbPt)
        Me.kpBack.Controls.Add(Me.kbPd)
        Me.kpBack.Controls.Add(Me.kbBh)
        Me.kpBack.Controls.Add(Me.kbRe)
        Me.kpBack.Controls.Add(Me.kbIr)
        Me.kpBack.Controls.Add(Me.kbRh)
        Me.kpBack.Controls.Add(Me.kbHs)
        Me.kpBack.Controls.Add(Me.kbOs)
        Me.kpBack.Controls.Add(Me.kbRu)
        Me.kpBack.Controls.Add(Me.kbTc)
        Me.kpBack.Controls.Add(Me.kbRa)
        Me.kpBack.Controls.Add(Me.kbRf)
        Me.kpBack.Controls.Add(Me.kbHf)
        Me.kpBack.Controls.Add(Me.kbBe)
        Me.kpBack.Controls.Add(Me.kbSg)
        Me.kpBack.Controls.Add(Me.kbW)
        Me.kpBack.Controls.Add(Me.kbMo)
        Me.kpBack.Controls.Add(Me.kbCr)
        Me.kpBack.Controls.Add(Me.kbNi)
        Me.kpBack.Controls.Add(Me.kbDb)
        Me.kpBack.Controls.Add(Me.kbTa)
        Me.kpBack.Controls.Add(Me.kbNb)
        Me.kpBack.Controls.Add(Me.kbV)
        Me.kpBack.Controls.Add(Me.kbCo)
        Me.kpBack.Controls.Add(Me.kbCa)
        Me.kpBack.Controls.Add(Me.kbMg)
        Me.kpBack.Controls.Add(Me.kbBa)
        Me.kpBack.Controls.Add(Me.kbSr)
        Me.kpBack.Controls.Add(Me.kbZr)
        Me.kpBack.Controls.Add(Me.kbTi)
        Me.kpBack.Controls.Add(Me.kbFe)
        Me.kpBack.Controls.Add(Me.kbY)
        Me.kpBack.Controls.Add(Me.kbSc)
        Me.kpBack.Controls.Add(Me.kbMn)
        Me.kpBack.Controls.Add(Me.kbFr)
        Me.kpBack.Controls.Add(Me.kbCs)
        Me.kpBack.Controls.Add(Me.kbRb)
        Me.kpBack.Controls.Add(Me.kbK)
        Me.kpBack.Controls.Add(Me.kbNa)
        Me.kpBack.Controls.Add(Me.kbLi)
        Me.kpBack.Controls.Add(Me.kbH)
        Me.kpBack.Controls.Add(Me.kbHe)
        Me.kpBack.Controls.Add(Me.kbMt)
        Me.kpBack.Controls.Add(Me.kbDs)
        Me.kpBack.Controls.Add(Me.kbRg)
        Me.kpBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kpBack.Location = New System.Drawing.Point(0, 24)
        Me.kpBack.Name = "kpBack"
        Me.kpBack.Size = New System.Drawing.Size(775, 422)
        Me.kpBack.TabIndex = 1
        '
        'kbActinids
        '
        Me.kbActinids.Location = New System.Drawing.Point(127, 287)
        Me.kbActinids.Name = "kbActinids"
        Me.kbActinids.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbActinids.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbActinids.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbActinids.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbActinids.Size = New System.Drawing.Size(41, 41)
        Me.kbActinids.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbActinids.StateCommon.Border.Rounding = 0
        Me.kbActinids.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbActinids.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbActinids.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kbActinids.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbActinids.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbActinids.TabIndex = 88
        Me.ttTip.SetToolTip(Me.kbActinids, "Actinídeos")
        Me.kbActinids.Values.Text = "89-103"
        '
        'kbLanthanids
        '
        Me.kbLanthanids.Location = New System.Drawing.Point(127, 247)
        Me.kbLanthanids.Name = "kbLanthanids"
        Me.kbLanthanids.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbLanthanids.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbLanthanids.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbLanthanids.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLanthanids.Size = New System.Drawing.Size(41, 41)
        Me.kbLanthanids.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLanthanids.StateCommon.Border.Rounding = 0
        Me.kbLanthanids.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbLanthanids.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbLanthanids.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbLanthanids.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbLanthanids.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbLanthanids.TabIndex = 85
        Me.ttTip.SetToolTip(Me.kbLanthanids, "Lantanídeos")
        Me.kbLanthanids.Values.Text = "57-71"
        '
        'kbCa
        '
        Me.kbCa.Location = New System.Drawing.Point(87, 167)
        Me.kbCa.Name = "kbCa"
        Me.kbCa.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCa.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCa.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCa.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCa.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCa.Size = New System.Drawing.Size(41, 41)
        Me.kbCa.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCa.StateCommon.Border.Rounding = 0
        Me.kbCa.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbCa.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCa.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCa.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCa.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCa.TabIndex = 43
        Me.ttTip.SetToolTip(Me.kbCa, "Cálcio")
        Me.kbCa.Values.Text = "Ca"
        '
        'kbSr
        '
        Me.kbSr.Location = New System.Drawing.Point(87, 207)
        Me.kbSr.Name = "kbSr"
        Me.kbSr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSr.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSr.Size = New System.Drawing.Size(41, 41)
        Me.kbSr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSr.StateCommon.Border.Rounding = 0
        Me.kbSr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbSr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSr.TabIndex = 44
        Me.ttTip.SetToolTip(Me.kbSr, "Estrôncio")
        Me.kbSr.Values.Text = "Sr"
        '
        'kbBa
        '
        Me.kbBa.Location = New System.Drawing.Point(87, 247)
        Me.kbBa.Name = "kbBa"
        Me.kbBa.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBa.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbBa.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbBa.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBa.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBa.Size = New System.Drawing.Size(41, 41)
        Me.kbBa.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBa.StateCommon.Border.Rounding = 0
        Me.kbBa.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbBa.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbBa.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbBa.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbBa.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbBa.TabIndex = 45
        Me.ttTip.SetToolTip(Me.kbBa, "Bário")
        Me.kbBa.Values.Text = "Ba"
        '
        'kbRa
        '
        Me.kbRa.Location = New System.Drawing.Point(87, 287)
        Me.kbRa.Name = "kbRa"
        Me.kbRa.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRa.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRa.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRa.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRa.OverrideFocus.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRa.Size = New System.Drawing.Size(41, 41)
        Me.kbRa.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRa.StateCommon.Border.Rounding = 0
        Me.kbRa.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbRa.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRa.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRa.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRa.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRa.TabIndex = 46
        Me.ttTip.SetToolTip(Me.kbRa, "Rádio")
        Me.kbRa.Values.Text = "Ra"
        '
        'kbSc
        '
        Me.kbSc.Location = New System.Drawing.Point(127, 167)
        Me.kbSc.Name = "kbSc"
        Me.kbSc.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSc.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSc.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSc.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSc.Size = New System.Drawing.Size(41, 41)
        Me.kbSc.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSc.StateCommon.Border.Rounding = 0
        Me.kbSc.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbSc.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSc.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSc.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbSc.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbSc.TabIndex = 34
        Me.ttTip.SetToolTip(Me.kbSc, "Escândio")
        Me.kbSc.Values.Text = "Sc"
        '
        'kbTi
        '
        Me.kbTi.Location = New System.Drawing.Point(167, 167)
        Me.kbTi.Name = "kbTi"
        Me.kbTi.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTi.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTi.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTi.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTi.Size = New System.Drawing.Size(41, 41)
        Me.kbTi.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTi.StateCommon.Border.Rounding = 0
        Me.kbTi.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbTi.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTi.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTi.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTi.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTi.TabIndex = 36
        Me.ttTip.SetToolTip(Me.kbTi, "Titânio")
        Me.kbTi.Values.Text = "Ti"
        '
        'kbV
        '
        Me.kbV.Location = New System.Drawing.Point(207, 167)
        Me.kbV.Name = "kbV"
        Me.kbV.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbV.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbV.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbV.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbV.Size = New System.Drawing.Size(41, 41)
        Me.kbV.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbV.StateCommon.Border.Rounding = 0
        Me.kbV.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbV.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbV.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbV.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbV.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbV.TabIndex = 40
        Me.ttTip.SetToolTip(Me.kbV, "Vanádio")
        Me.kbV.Values.Text = "V"
        '
        'kbCr
        '
        Me.kbCr.Location = New System.Drawing.Point(247, 167)
        Me.kbCr.Name = "kbCr"
        Me.kbCr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCr.Size = New System.Drawing.Size(41, 41)
        Me.kbCr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCr.StateCommon.Border.Rounding = 0
        Me.kbCr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbCr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCr.TabIndex = 50
        Me.ttTip.SetToolTip(Me.kbCr, "Crómio")
        Me.kbCr.Values.Text = "Cr"
        '
        'kbMn
        '
        Me.kbMn.Location = New System.Drawing.Point(287, 167)
        Me.kbMn.Name = "kbMn"
        Me.kbMn.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMn.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbMn.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbMn.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMn.Size = New System.Drawing.Size(41, 41)
        Me.kbMn.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMn.StateCommon.Border.Rounding = 0
        Me.kbMn.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbMn.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMn.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbMn.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbMn.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMn.TabIndex = 55
        Me.ttTip.SetToolTip(Me.kbMn, "Manganês")
        Me.kbMn.Values.Text = "Mn"
        '
        'kbFe
        '
        Me.kbFe.Location = New System.Drawing.Point(327, 167)
        Me.kbFe.Name = "kbFe"
        Me.kbFe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbFe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbFe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbFe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbFe.Size = New System.Drawing.Size(41, 41)
        Me.kbFe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbFe.StateCommon.Border.Rounding = 0
        Me.kbFe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbFe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbFe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbFe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbFe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbFe.TabIndex = 59
        Me.ttTip.SetToolTip(Me.kbFe, "Ferro")
        Me.kbFe.Values.Text = "Fe"
        '
        'kbCo
        '
        Me.kbCo.Location = New System.Drawing.Point(367, 167)
        Me.kbCo.Name = "kbCo"
        Me.kbCo.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCo.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCo.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCo.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCo.Size = New System.Drawing.Size(41, 41)
        Me.kbCo.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCo.StateCommon.Border.Rounding = 0
        Me.kbCo.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbCo.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbCo.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbCo.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbCo.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbCo.TabIndex = 63
        Me.ttTip.SetToolTip(Me.kbCo, "Cobalto")
        Me.kbCo.Values.Text = "Co"
        '
        'kbY
        '
        Me.kbY.Location = New System.Drawing.Point(127, 207)
        Me.kbY.Name = "kbY"
        Me.kbY.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbY.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbY.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbY.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbY.Size = New System.Drawing.Size(41, 41)
        Me.kbY.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbY.StateCommon.Border.Rounding = 0
        Me.kbY.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbY.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbY.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbY.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbY.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbY.TabIndex = 35
        Me.ttTip.SetToolTip(Me.kbY, "Ítrio")
        Me.kbY.Values.Text = "Y"
        '
        'kbZr
        '
        Me.kbZr.Location = New System.Drawing.Point(167, 207)
        Me.kbZr.Name = "kbZr"
        Me.kbZr.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbZr.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbZr.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbZr.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbZr.Size = New System.Drawing.Size(41, 41)
        Me.kbZr.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbZr.StateCommon.Border.Rounding = 0
        Me.kbZr.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbZr.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbZr.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbZr.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbZr.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbZr.TabIndex = 37
        Me.ttTip.SetToolTip(Me.kbZr, "Zircónio")
        Me.kbZr.Values.Text = "Zr"
        '
        'kbNb
        '
        Me.kbNb.Location = New System.Drawing.Point(207, 207)
        Me.kbNb.Name = "kbNb"
        Me.kbNb.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNb.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbNb.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbNb.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNb.Size = New System.Drawing.Size(41, 41)
        Me.kbNb.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNb.StateCommon.Border.Rounding = 0
        Me.kbNb.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbNb.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbNb.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbNb.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbNb.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbNb.TabIndex = 41
        Me.ttTip.SetToolTip(Me.kbNb, "Nióbio")
        Me.kbNb.Values.Text = "Nb"
        '
        'kbMo
        '
        Me.kbMo.Location = New System.Drawing.Point(247, 207)
        Me.kbMo.Name = "kbMo"
        Me.kbMo.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMo.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbMo.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbMo.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMo.Size = New System.Drawing.Size(41, 41)
        Me.kbMo.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMo.StateCommon.Border.Rounding = 0
        Me.kbMo.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbMo.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbMo.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbMo.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbMo.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbMo.TabIndex = 51
        Me.ttTip.SetToolTip(Me.kbMo, "Molibdénio")
        Me.kbMo.Values.Text = "Mo"
        '
        'kbTc
        '
        Me.kbTc.Location = New System.Drawing.Point(287, 207)
        Me.kbTc.Name = "kbTc"
        Me.kbTc.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTc.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTc.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTc.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTc.Size = New System.Drawing.Size(41, 41)
        Me.kbTc.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTc.StateCommon.Border.Rounding = 0
        Me.kbTc.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Olive
        Me.kbTc.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTc.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTc.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTc.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTc.TabIndex = 56
        Me.ttTip.SetToolTip(Me.kbTc, "Tecnécio")
        Me.kbTc.Values.Text = "Tc"
        '
        'kbRu
        '
        Me.kbRu.Location = New System.Drawing.Point(327, 207)
        Me.kbRu.Name = "kbRu"
        Me.kbRu.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRu.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRu.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRu.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRu.Size = New System.Drawing.Size(41, 41)
        Me.kbRu.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRu.StateCommon.Border.Rounding = 0
        Me.kbRu.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbRu.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRu.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRu.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRu.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRu.TabIndex = 60
        Me.ttTip.SetToolTip(Me.kbRu, "Ruténio")
        Me.kbRu.Values.Text = "Ru"
        '
        'kbRh
        '
        Me.kbRh.Location = New System.Drawing.Point(367, 207)
        Me.kbRh.Name = "kbRh"
        Me.kbRh.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRh.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRh.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRh.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRh.Size = New System.Drawing.Size(41, 41)
        Me.kbRh.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRh.StateCommon.Border.Rounding = 0
        Me.kbRh.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbRh.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRh.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRh.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRh.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRh.TabIndex = 64
        Me.ttTip.SetToolTip(Me.kbRh, "Ródio")
        Me.kbRh.Values.Text = "Rh"
        '
        'kbHf
        '
        Me.kbHf.Location = New System.Drawing.Point(167, 247)
        Me.kbHf.Name = "kbHf"
        Me.kbHf.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHf.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbHf.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHf.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHf.Size = New System.Drawing.Size(41, 41)
        Me.kbHf.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHf.StateCommon.Border.Rounding = 0
        Me.kbHf.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbHf.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbHf.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbHf.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbHf.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbHf.TabIndex = 38
        Me.ttTip.SetToolTip(Me.kbHf, "Háfnio")
        Me.kbHf.Values.Text = "Hf"
        '
        'kbTa
        '
        Me.kbTa.Location = New System.Drawing.Point(207, 247)
        Me.kbTa.Name = "kbTa"
        Me.kbTa.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTa.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTa.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTa.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTa.Size = New System.Drawing.Size(41, 41)
        Me.kbTa.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTa.StateCommon.Border.Rounding = 0
        Me.kbTa.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbTa.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbTa.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbTa.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbTa.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbTa.TabIndex = 47
        Me.ttTip.SetToolTip(Me.kbTa, "Tântalo")
        Me.kbTa.Values.Text = "Ta"
        '
        'kbW
        '
        Me.kbW.Location = New System.Drawing.Point(247, 247)
        Me.kbW.Name = "kbW"
        Me.kbW.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbW.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbW.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbW.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbW.Size = New System.Drawing.Size(41, 41)
        Me.kbW.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbW.StateCommon.Border.Rounding = 0
        Me.kbW.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbW.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbW.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbW.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbW.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbW.TabIndex = 52
        Me.ttTip.SetToolTip(Me.kbW, "Tungsténio")
        Me.kbW.Values.Text = "W"
        '
        'kbRe
        '
        Me.kbRe.Location = New System.Drawing.Point(287, 247)
        Me.kbRe.Name = "kbRe"
        Me.kbRe.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRe.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRe.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRe.OverrideDefault.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRe.Size = New System.Drawing.Size(41, 41)
        Me.kbRe.StateCommon.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRe.StateCommon.Border.Rounding = 0
        Me.kbRe.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.kbRe.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbRe.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbRe.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kbRe.StateNormal.Border.DrawBorders = CType((((PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom) Or PaletteDrawBorders.Left) Or PaletteDrawBorders.Right), PaletteDrawBorders)
        Me.kbRe.TabIndex = 57
        Me.ttTip.SetToolTip(Me.kbRe, "Rénio")
        Me.kbRe.Values.Text = "Re"
        '
        'kbSb
        '
        Me.kbSb.Location = New System.Drawing.Point(607, 207)
        Me.kbSb.Name = "kbSb"
        Me.kbSb.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kbSb.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kbSb.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
