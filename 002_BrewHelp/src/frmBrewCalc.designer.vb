Partial Class frmBrewCalc
    Inherits System.Windows.Forms.Form

    'REMARK: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrewCalc))
        Me.tpWaterNeeded = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtLossGrain = New System.Windows.Forms.TextBox
        Me.trbYeastConcentration = New System.Windows.Forms.TrackBar
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtBoilGravity = New System.Windows.Forms.TextBox
        Me.txtFinalGravity = New System.Windows.Forms.TextBox
        Me.txtMashTime = New System.Windows.Forms.TextBox
        Me.txtBoilTime = New System.Windows.Forms.TextBox
        Me.GroupBox85 = New System.Windows.Forms.GroupBox
        Me.txtHårdhed_mash = New System.Windows.Forms.TextBox
        Me.TabNedstik = New System.Windows.Forms.TabPage
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtCalcFinalVol = New System.Windows.Forms.TextBox
        Me.txtRemainingBoilTime = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtLiterUkorrigeret = New System.Windows.Forms.TextBox
        Me.txtLiterVarmeKorrigeret = New System.Windows.Forms.TextBox
        Me.txtNedstik = New System.Windows.Forms.TextBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KettleDimensionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SetupKettleDimensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabWater = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtYeastStarter = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtEvapLoss = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtLossTrub = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtFinalVol = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtWater2GrainRatio = New System.Windows.Forms.TextBox
        Me.txtGrainWeight = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtEvapBoil = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.txtEvaporatedWater = New System.Windows.Forms.TextBox
        Me.txtLostWater = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtMashWater = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtSpargeWater = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtBoilVolume = New System.Windows.Forms.TextBox
        Me.TabAtten = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtBUGU = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txtAttenuation = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.txtFG = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.txtABV = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.txtOG2 = New System.Windows.Forms.TextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.txtIBU = New System.Windows.Forms.TextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.TabYeast = New System.Windows.Forms.TabPage
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.cbPitchingRate = New System.Windows.Forms.ComboBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNonYeast = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.trbNonYeast = New System.Windows.Forms.TrackBar
        Me.chkDate = New System.Windows.Forms.CheckBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.txtYeastConcentration = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblDryViability = New System.Windows.Forms.Label
        Me.txtDryYeast = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblLiquidViability = New System.Windows.Forms.Label
        Me.txtWhiteLabs = New System.Windows.Forms.TextBox
        Me.cbBeerType = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtOG = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.lblSlurryViability = New System.Windows.Forms.Label
        Me.txtSlurry = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtCells = New System.Windows.Forms.TextBox
        Me.btCalculate = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtBatch = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtViability = New System.Windows.Forms.TextBox
        Me.dtpPackingDate = New System.Windows.Forms.DateTimePicker
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TabCollection = New System.Windows.Forms.TabControl
        Me.TabWaterAjustments = New System.Windows.Forms.TabPage
        Me.chkOnTop = New System.Windows.Forms.CheckBox
        Me.txtHårdhed_added = New System.Windows.Forms.TextBox
        Me.txtHårdhed_basewater = New System.Windows.Forms.TextBox
        Me.cmdCalculate = New System.Windows.Forms.Button
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.txtSO4Mash = New System.Windows.Forms.TextBox
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.txtClMash = New System.Windows.Forms.TextBox
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.txtNaMash = New System.Windows.Forms.TextBox
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.txtHCO3Mash = New System.Windows.Forms.TextBox
        Me.GroupBox49 = New System.Windows.Forms.GroupBox
        Me.txtMgMash = New System.Windows.Forms.TextBox
        Me.GroupBox50 = New System.Windows.Forms.GroupBox
        Me.picRA = New System.Windows.Forms.PictureBox
        Me.txtRA = New System.Windows.Forms.TextBox
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.txtCaMash = New System.Windows.Forms.TextBox
        Me.GroupBox52 = New System.Windows.Forms.GroupBox
        Me.GroupBox56 = New System.Windows.Forms.GroupBox
        Me.txtBaseWaterpH = New System.Windows.Forms.TextBox
        Me.GroupBox53 = New System.Windows.Forms.GroupBox
        Me.txtCalculated_Laktol_Needed = New System.Windows.Forms.TextBox
        Me.GroupBox54 = New System.Windows.Forms.GroupBox
        Me.txtSpargeWaterVolume = New System.Windows.Forms.TextBox
        Me.GroupBox55 = New System.Windows.Forms.GroupBox
        Me.txtSpargepH = New System.Windows.Forms.TextBox
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.GroupBox69 = New System.Windows.Forms.GroupBox
        Me.picSO4toClRatio = New System.Windows.Forms.PictureBox
        Me.txtSO4_to_Cl_ratio = New System.Windows.Forms.TextBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.picSO4 = New System.Windows.Forms.PictureBox
        Me.txtSO4Beer = New System.Windows.Forms.TextBox
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.picCl = New System.Windows.Forms.PictureBox
        Me.txtClBeer = New System.Windows.Forms.TextBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.picNa = New System.Windows.Forms.PictureBox
        Me.txtNaBeer = New System.Windows.Forms.TextBox
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.picMg = New System.Windows.Forms.PictureBox
        Me.txtMgBeer = New System.Windows.Forms.TextBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.picCa = New System.Windows.Forms.PictureBox
        Me.txtCaBeer = New System.Windows.Forms.TextBox
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.GroupBox83 = New System.Windows.Forms.GroupBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.txtMashWaterAmount = New System.Windows.Forms.TextBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.txtSO4 = New System.Windows.Forms.TextBox
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.txtCl = New System.Windows.Forms.TextBox
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.txtNa = New System.Windows.Forms.TextBox
        Me.GroupBox57 = New System.Windows.Forms.GroupBox
        Me.txtMg = New System.Windows.Forms.TextBox
        Me.GroupBox58 = New System.Windows.Forms.GroupBox
        Me.txtCa = New System.Windows.Forms.TextBox
        Me.GroupBox59 = New System.Windows.Forms.GroupBox
        Me.txtHCO3 = New System.Windows.Forms.TextBox
        Me.GroupBox64 = New System.Windows.Forms.GroupBox
        Me.picEBC = New System.Windows.Forms.PictureBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.picEBCaverage = New System.Windows.Forms.PictureBox
        Me.txt_EBC_Average = New System.Windows.Forms.TextBox
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.picEBChigh = New System.Windows.Forms.PictureBox
        Me.txtEBC_High = New System.Windows.Forms.TextBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.picEBClow = New System.Windows.Forms.PictureBox
        Me.txtEBC_Low = New System.Windows.Forms.TextBox
        Me.GroupBox65 = New System.Windows.Forms.GroupBox
        Me.GroupBox84 = New System.Windows.Forms.GroupBox
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.txtAddLaktol = New System.Windows.Forms.TextBox
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.txtAddTableSalt = New System.Windows.Forms.TextBox
        Me.GroupBox60 = New System.Windows.Forms.GroupBox
        Me.txtAddChalk = New System.Windows.Forms.TextBox
        Me.GroupBox62 = New System.Windows.Forms.GroupBox
        Me.txtAddBakingSoda = New System.Windows.Forms.TextBox
        Me.GroupBox63 = New System.Windows.Forms.GroupBox
        Me.txtAddEpsum = New System.Windows.Forms.TextBox
        Me.GroupBox61 = New System.Windows.Forms.GroupBox
        Me.txtAddCaCl = New System.Windows.Forms.TextBox
        Me.GroupBox66 = New System.Windows.Forms.GroupBox
        Me.txtAddGypsum = New System.Windows.Forms.TextBox
        Me.TabHopExtract = New System.Windows.Forms.TabPage
        Me.GroupBox82 = New System.Windows.Forms.GroupBox
        Me.btHopExtract = New System.Windows.Forms.Button
        Me.GroupBox81 = New System.Windows.Forms.GroupBox
        Me.txtHopExtractNeeded = New System.Windows.Forms.TextBox
        Me.txtExtractHoppedAmountWort = New System.Windows.Forms.TextBox
        Me.TxtHopExtractConc = New System.Windows.Forms.TextBox
        Me.GroupBox78 = New System.Windows.Forms.GroupBox
        Me.GroupBox79 = New System.Windows.Forms.GroupBox
        Me.GroupBox80 = New System.Windows.Forms.GroupBox
        Me.txtExtractIBUsWanted = New System.Windows.Forms.TextBox
        Me.TabSugar = New System.Windows.Forms.TabPage
        Me.GroupBox77 = New System.Windows.Forms.GroupBox
        Me.GroupBox76 = New System.Windows.Forms.GroupBox
        Me.lblCollectivOG = New System.Windows.Forms.Label
        Me.GroupBox75 = New System.Windows.Forms.GroupBox
        Me.lblSugarABV = New System.Windows.Forms.Label
        Me.GroupBox74 = New System.Windows.Forms.GroupBox
        Me.lblABVsugar1 = New System.Windows.Forms.Label
        Me.cmdSugar = New System.Windows.Forms.Button
        Me.GroupBox73 = New System.Windows.Forms.GroupBox
        Me.lblSugarFG = New System.Windows.Forms.Label
        Me.GroupBox72 = New System.Windows.Forms.GroupBox
        Me.lblFG = New System.Windows.Forms.Label
        Me.GroupBox71 = New System.Windows.Forms.GroupBox
        Me.txtOG3 = New System.Windows.Forms.TextBox
        Me.GroupBox68 = New System.Windows.Forms.GroupBox
        Me.TxtWortFermentability = New System.Windows.Forms.TextBox
        Me.GroupBox70 = New System.Windows.Forms.GroupBox
        Me.TxtWortAmount = New System.Windows.Forms.TextBox
        Me.GroupBox67 = New System.Windows.Forms.GroupBox
        Me.TxtSugarAdded = New System.Windows.Forms.TextBox
        Me.TabAbout = New System.Windows.Forms.TabPage
        Me.webAbout = New System.Windows.Forms.WebBrowser
        Me.SetupKettleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KettleDimensionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.trbYeastConcentration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox85.SuspendLayout()
        Me.TabNedstik.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabWater.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabAtten.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TabYeast.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.trbNonYeast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabCollection.SuspendLayout()
        Me.TabWaterAjustments.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        CType(Me.picRA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        CType(Me.picSO4toClRatio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.picSO4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        CType(Me.picCl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        CType(Me.picNa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        CType(Me.picMg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox35.SuspendLayout()
        CType(Me.picCa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        CType(Me.picEBC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.picEBCaverage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.picEBChigh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        CType(Me.picEBClow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.TabHopExtract.SuspendLayout()
        Me.GroupBox82.SuspendLayout()
        Me.GroupBox81.SuspendLayout()
        Me.GroupBox80.SuspendLayout()
        Me.TabSugar.SuspendLayout()
        Me.GroupBox77.SuspendLayout()
        Me.GroupBox76.SuspendLayout()
        Me.GroupBox75.SuspendLayout()
        Me.GroupBox74.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        Me.GroupBox72.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.TabAbout.SuspendLayout()
        Me.SuspendLayout()
        '
        'tpWaterNeeded
        '
        Me.tpWaterNeeded.AutoPopDelay = 10000
        Me.tpWaterNeeded.InitialDelay = 250
        Me.tpWaterNeeded.IsBalloon = True
        Me.tpWaterNeeded.ReshowDelay = 1000
        Me.tpWaterNeeded.ShowAlways = True
        '
        'txtLossGrain
        '
        Me.txtLossGrain.Location = New System.Drawing.Point(246, 120)
        Me.txtLossGrain.Name = "txtLossGrain"
        Me.txtLossGrain.Size = New System.Drawing.Size(50, 20)
        Me.txtLossGrain.TabIndex = 9
        Me.txtLossGrain.Text = "0,55"
        Me.txtLossGrain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tpWaterNeeded.SetToolTip(Me.txtLossGrain, "0,5 l/Kg Malt  ")
        '
        'trbYeastConcentration
        '
        Me.trbYeastConcentration.AutoSize = False
        Me.trbYeastConcentration.Location = New System.Drawing.Point(35, 38)
        Me.trbYeastConcentration.Maximum = 45
        Me.trbYeastConcentration.Minimum = 10
        Me.trbYeastConcentration.Name = "trbYeastConcentration"
        Me.trbYeastConcentration.Size = New System.Drawing.Size(104, 33)
        Me.trbYeastConcentration.TabIndex = 1
        Me.trbYeastConcentration.TickFrequency = 10
        Me.tpWaterNeeded.SetToolTip(Me.trbYeastConcentration, "A thick yeast is solids only and very little liquid. A thin slurry is where the y" & _
                        "easts are just in suspension and will poor smoothly")
        Me.trbYeastConcentration.Value = 24
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(17, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 13)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "Measured Boil Gravity"
        Me.tpWaterNeeded.SetToolTip(Me.Label23, "Wort must be temperature corrected")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(17, 148)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Gravity of Final Cooled Wort"
        Me.tpWaterNeeded.SetToolTip(Me.Label24, "Calculated from boil evaporation rate")
        '
        'txtBoilGravity
        '
        Me.txtBoilGravity.Location = New System.Drawing.Point(179, 28)
        Me.txtBoilGravity.Name = "txtBoilGravity"
        Me.txtBoilGravity.Size = New System.Drawing.Size(49, 20)
        Me.txtBoilGravity.TabIndex = 10
        Me.txtBoilGravity.Text = "1.050"
        Me.tpWaterNeeded.SetToolTip(Me.txtBoilGravity, "Wort must be temperature corrected")
        '
        'txtFinalGravity
        '
        Me.txtFinalGravity.BackColor = System.Drawing.SystemColors.Control
        Me.txtFinalGravity.Location = New System.Drawing.Point(179, 145)
        Me.txtFinalGravity.Name = "txtFinalGravity"
        Me.txtFinalGravity.ReadOnly = True
        Me.txtFinalGravity.Size = New System.Drawing.Size(49, 20)
        Me.txtFinalGravity.TabIndex = 12
        Me.tpWaterNeeded.SetToolTip(Me.txtFinalGravity, "Calculation is taking the size of the yeast starter into account")
        '
        'txtMashTime
        '
        Me.txtMashTime.Location = New System.Drawing.Point(246, 150)
        Me.txtMashTime.Name = "txtMashTime"
        Me.txtMashTime.Size = New System.Drawing.Size(50, 20)
        Me.txtMashTime.TabIndex = 14
        Me.txtMashTime.Text = "75"
        Me.txtMashTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tpWaterNeeded.SetToolTip(Me.txtMashTime, "Difined as the time from dough in to hot break")
        '
        'txtBoilTime
        '
        Me.txtBoilTime.Location = New System.Drawing.Point(246, 215)
        Me.txtBoilTime.Name = "txtBoilTime"
        Me.txtBoilTime.Size = New System.Drawing.Size(50, 20)
        Me.txtBoilTime.TabIndex = 13
        Me.txtBoilTime.Text = "90"
        Me.txtBoilTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tpWaterNeeded.SetToolTip(Me.txtBoilTime, "Difined as the time from hot break to end of boil")
        '
        'GroupBox85
        '
        Me.GroupBox85.Controls.Add(Me.txtHårdhed_mash)
        Me.GroupBox85.Location = New System.Drawing.Point(871, 19)
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox85.TabIndex = 24
        Me.GroupBox85.TabStop = False
        Me.GroupBox85.Text = "Hardness"
        Me.tpWaterNeeded.SetToolTip(Me.GroupBox85, "German degrees hardness" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtHårdhed_mash
        '
        Me.txtHårdhed_mash.BackColor = System.Drawing.SystemColors.Control
        Me.txtHårdhed_mash.Location = New System.Drawing.Point(26, 17)
        Me.txtHårdhed_mash.Name = "txtHårdhed_mash"
        Me.txtHårdhed_mash.Size = New System.Drawing.Size(70, 20)
        Me.txtHårdhed_mash.TabIndex = 30
        Me.txtHårdhed_mash.Text = "10"
        Me.txtHårdhed_mash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabNedstik
        '
        Me.TabNedstik.Controls.Add(Me.GroupBox22)
        Me.TabNedstik.Controls.Add(Me.GroupBox21)
        Me.TabNedstik.Controls.Add(Me.Label21)
        Me.TabNedstik.Controls.Add(Me.Label20)
        Me.TabNedstik.Controls.Add(Me.Label19)
        Me.TabNedstik.Controls.Add(Me.txtLiterUkorrigeret)
        Me.TabNedstik.Controls.Add(Me.txtLiterVarmeKorrigeret)
        Me.TabNedstik.Controls.Add(Me.txtNedstik)
        Me.TabNedstik.Controls.Add(Me.GroupBox20)
        Me.TabNedstik.Controls.Add(Me.MenuStrip1)
        Me.TabNedstik.Location = New System.Drawing.Point(4, 22)
        Me.TabNedstik.Name = "TabNedstik"
        Me.TabNedstik.Size = New System.Drawing.Size(1027, 528)
        Me.TabNedstik.TabIndex = 4
        Me.TabNedstik.Text = "Amount of Wort in Kettle"
        Me.TabNedstik.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.TextBox2)
        Me.GroupBox22.Location = New System.Drawing.Point(8, 209)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(244, 68)
        Me.GroupBox22.TabIndex = 7
        Me.GroupBox22.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(16, 19)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(205, 36)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = "Remember to take loss to trub into account !!"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label26)
        Me.GroupBox21.Controls.Add(Me.txtCalcFinalVol)
        Me.GroupBox21.Controls.Add(Me.txtFinalGravity)
        Me.GroupBox21.Controls.Add(Me.txtRemainingBoilTime)
        Me.GroupBox21.Controls.Add(Me.txtBoilGravity)
        Me.GroupBox21.Controls.Add(Me.Label25)
        Me.GroupBox21.Controls.Add(Me.Label23)
        Me.GroupBox21.Controls.Add(Me.Label24)
        Me.GroupBox21.Location = New System.Drawing.Point(258, 25)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(246, 252)
        Me.GroupBox21.TabIndex = 1
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Measure Boil Gravity to Calculated Final Gravity"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 210)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Final Amount of Wort"
        '
        'txtCalcFinalVol
        '
        Me.txtCalcFinalVol.Location = New System.Drawing.Point(178, 203)
        Me.txtCalcFinalVol.Name = "txtCalcFinalVol"
        Me.txtCalcFinalVol.ReadOnly = True
        Me.txtCalcFinalVol.Size = New System.Drawing.Size(50, 20)
        Me.txtCalcFinalVol.TabIndex = 7
        '
        'txtRemainingBoilTime
        '
        Me.txtRemainingBoilTime.Location = New System.Drawing.Point(178, 80)
        Me.txtRemainingBoilTime.Name = "txtRemainingBoilTime"
        Me.txtRemainingBoilTime.Size = New System.Drawing.Size(49, 20)
        Me.txtRemainingBoilTime.TabIndex = 11
        Me.txtRemainingBoilTime.Text = "60"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(17, 87)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Remaining Boil Time [min]"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(21, 155)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(126, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Wort - Heat Corrected [L]"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(21, 103)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Wort- Uncorrected [L]"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(21, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(157, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Top Kettle to Surface Wort [cm]"
        '
        'txtLiterUkorrigeret
        '
        Me.txtLiterUkorrigeret.Location = New System.Drawing.Point(182, 100)
        Me.txtLiterUkorrigeret.Name = "txtLiterUkorrigeret"
        Me.txtLiterUkorrigeret.ReadOnly = True
        Me.txtLiterUkorrigeret.Size = New System.Drawing.Size(49, 20)
        Me.txtLiterUkorrigeret.TabIndex = 1
        Me.txtLiterUkorrigeret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLiterVarmeKorrigeret
        '
        Me.txtLiterVarmeKorrigeret.Location = New System.Drawing.Point(182, 152)
        Me.txtLiterVarmeKorrigeret.Name = "txtLiterVarmeKorrigeret"
        Me.txtLiterVarmeKorrigeret.ReadOnly = True
        Me.txtLiterVarmeKorrigeret.Size = New System.Drawing.Size(49, 20)
        Me.txtLiterVarmeKorrigeret.TabIndex = 2
        Me.txtLiterVarmeKorrigeret.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNedstik
        '
        Me.txtNedstik.Location = New System.Drawing.Point(182, 50)
        Me.txtNedstik.Name = "txtNedstik"
        Me.txtNedstik.Size = New System.Drawing.Size(49, 20)
        Me.txtNedstik.TabIndex = 0
        Me.txtNedstik.Text = "20"
        Me.txtNedstik.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox20
        '
        Me.GroupBox20.Location = New System.Drawing.Point(8, 25)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(246, 178)
        Me.GroupBox20.TabIndex = 6
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Measure liters of Wort in Kettle"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1027, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KettleDimensionsToolStripMenuItem1})
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'KettleDimensionsToolStripMenuItem1
        '
        Me.KettleDimensionsToolStripMenuItem1.Name = "KettleDimensionsToolStripMenuItem1"
        Me.KettleDimensionsToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.KettleDimensionsToolStripMenuItem1.Text = "Kettle Dimensions"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupKettleDimensionToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(47, 20)
        Me.ToolStripMenuItem1.Text = "Setup"
        '
        'SetupKettleDimensionToolStripMenuItem
        '
        Me.SetupKettleDimensionToolStripMenuItem.Name = "SetupKettleDimensionToolStripMenuItem"
        Me.SetupKettleDimensionToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SetupKettleDimensionToolStripMenuItem.Text = "Setup Kettle Dimension"
        '
        'TabWater
        '
        Me.TabWater.Controls.Add(Me.Button1)
        Me.TabWater.Controls.Add(Me.GroupBox16)
        Me.TabWater.Controls.Add(Me.GroupBox17)
        Me.TabWater.Location = New System.Drawing.Point(4, 22)
        Me.TabWater.Name = "TabWater"
        Me.TabWater.Size = New System.Drawing.Size(1027, 528)
        Me.TabWater.TabIndex = 3
        Me.TabWater.Text = "Water Needed"
        Me.TabWater.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(258, 578)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label22)
        Me.GroupBox16.Controls.Add(Me.txtYeastStarter)
        Me.GroupBox16.Controls.Add(Me.Label18)
        Me.GroupBox16.Controls.Add(Me.txtMashTime)
        Me.GroupBox16.Controls.Add(Me.txtEvapLoss)
        Me.GroupBox16.Controls.Add(Me.Label8)
        Me.GroupBox16.Controls.Add(Me.Label12)
        Me.GroupBox16.Controls.Add(Me.txtLossTrub)
        Me.GroupBox16.Controls.Add(Me.Label14)
        Me.GroupBox16.Controls.Add(Me.Label9)
        Me.GroupBox16.Controls.Add(Me.Label10)
        Me.GroupBox16.Controls.Add(Me.Label11)
        Me.GroupBox16.Controls.Add(Me.txtFinalVol)
        Me.GroupBox16.Controls.Add(Me.Label7)
        Me.GroupBox16.Controls.Add(Me.txtBoilTime)
        Me.GroupBox16.Controls.Add(Me.txtWater2GrainRatio)
        Me.GroupBox16.Controls.Add(Me.txtLossGrain)
        Me.GroupBox16.Controls.Add(Me.txtGrainWeight)
        Me.GroupBox16.Controls.Add(Me.Label13)
        Me.GroupBox16.Controls.Add(Me.txtEvapBoil)
        Me.GroupBox16.Location = New System.Drawing.Point(8, 13)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(325, 346)
        Me.GroupBox16.TabIndex = 19
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Input"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(26, 316)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(121, 13)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = "Size of Yeast Starter  [L]"
        '
        'txtYeastStarter
        '
        Me.txtYeastStarter.Location = New System.Drawing.Point(246, 309)
        Me.txtYeastStarter.Name = "txtYeastStarter"
        Me.txtYeastStarter.Size = New System.Drawing.Size(50, 20)
        Me.txtYeastStarter.TabIndex = 19
        Me.txtYeastStarter.Text = "1"
        Me.txtYeastStarter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(26, 285)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Loss to Trub (L)"
        '
        'txtEvapLoss
        '
        Me.txtEvapLoss.Location = New System.Drawing.Point(246, 182)
        Me.txtEvapLoss.Name = "txtEvapLoss"
        Me.txtEvapLoss.Size = New System.Drawing.Size(50, 20)
        Me.txtEvapLoss.TabIndex = 2
        Me.txtEvapLoss.Text = "3,5"
        Me.txtEvapLoss.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(26, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(195, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Evaporation Loss During Mash (L/Hour)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(27, 157)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Mash Time (Minutes)"
        '
        'txtLossTrub
        '
        Me.txtLossTrub.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtLossTrub.Location = New System.Drawing.Point(246, 278)
        Me.txtLossTrub.Name = "txtLossTrub"
        Me.txtLossTrub.Size = New System.Drawing.Size(50, 20)
        Me.txtLossTrub.TabIndex = 17
        Me.txtLossTrub.Text = "2"
        Me.txtLossTrub.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(26, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Water to Grain Ratio (L/kg)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(26, 255)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(161, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Evaporation During Boil (L/Hour)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(26, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Grain Weight (Kg)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(26, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Loss to Grain (L/Kg)"
        '
        'txtFinalVol
        '
        Me.txtFinalVol.Location = New System.Drawing.Point(246, 28)
        Me.txtFinalVol.Name = "txtFinalVol"
        Me.txtFinalVol.Size = New System.Drawing.Size(50, 20)
        Me.txtFinalVol.TabIndex = 1
        Me.txtFinalVol.Text = "28"
        Me.txtFinalVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(26, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Disired Final Volume (L)"
        '
        'txtWater2GrainRatio
        '
        Me.txtWater2GrainRatio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWater2GrainRatio.Location = New System.Drawing.Point(246, 89)
        Me.txtWater2GrainRatio.Name = "txtWater2GrainRatio"
        Me.txtWater2GrainRatio.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtWater2GrainRatio.Size = New System.Drawing.Size(50, 20)
        Me.txtWater2GrainRatio.TabIndex = 16
        Me.txtWater2GrainRatio.Text = "3"
        Me.txtWater2GrainRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGrainWeight
        '
        Me.txtGrainWeight.ForeColor = System.Drawing.Color.Red
        Me.txtGrainWeight.Location = New System.Drawing.Point(246, 57)
        Me.txtGrainWeight.Name = "txtGrainWeight"
        Me.txtGrainWeight.Size = New System.Drawing.Size(50, 20)
        Me.txtGrainWeight.TabIndex = 10
        Me.txtGrainWeight.Text = "9"
        Me.txtGrainWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(26, 222)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Boil Time (Minutes)"
        '
        'txtEvapBoil
        '
        Me.txtEvapBoil.Location = New System.Drawing.Point(245, 248)
        Me.txtEvapBoil.Name = "txtEvapBoil"
        Me.txtEvapBoil.Size = New System.Drawing.Size(50, 20)
        Me.txtEvapBoil.TabIndex = 3
        Me.txtEvapBoil.Text = "4,5"
        Me.txtEvapBoil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.txtEvaporatedWater)
        Me.GroupBox17.Controls.Add(Me.txtLostWater)
        Me.GroupBox17.Controls.Add(Me.Label28)
        Me.GroupBox17.Controls.Add(Me.Label27)
        Me.GroupBox17.Controls.Add(Me.Label15)
        Me.GroupBox17.Controls.Add(Me.txtMashWater)
        Me.GroupBox17.Controls.Add(Me.Label17)
        Me.GroupBox17.Controls.Add(Me.txtSpargeWater)
        Me.GroupBox17.Controls.Add(Me.Label16)
        Me.GroupBox17.Controls.Add(Me.txtBoilVolume)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 376)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(325, 189)
        Me.GroupBox17.TabIndex = 24
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Results"
        '
        'txtEvaporatedWater
        '
        Me.txtEvaporatedWater.BackColor = System.Drawing.SystemColors.Control
        Me.txtEvaporatedWater.Location = New System.Drawing.Point(245, 117)
        Me.txtEvaporatedWater.Name = "txtEvaporatedWater"
        Me.txtEvaporatedWater.Size = New System.Drawing.Size(50, 20)
        Me.txtEvaporatedWater.TabIndex = 27
        Me.txtEvaporatedWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLostWater
        '
        Me.txtLostWater.BackColor = System.Drawing.SystemColors.Control
        Me.txtLostWater.Location = New System.Drawing.Point(244, 148)
        Me.txtLostWater.Name = "txtLostWater"
        Me.txtLostWater.Size = New System.Drawing.Size(51, 20)
        Me.txtLostWater.TabIndex = 26
        Me.txtLostWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(26, 151)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(130, 13)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "Loss to Trub and Grain (L)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(26, 117)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(109, 13)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Evaporated Water (L)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(27, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(129, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Sparge Water Needed (L)"
        '
        'txtMashWater
        '
        Me.txtMashWater.BackColor = System.Drawing.SystemColors.Control
        Me.txtMashWater.Location = New System.Drawing.Point(246, 53)
        Me.txtMashWater.Name = "txtMashWater"
        Me.txtMashWater.Size = New System.Drawing.Size(50, 20)
        Me.txtMashWater.TabIndex = 21
        Me.txtMashWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(27, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 13)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Mash Water (L)"
        '
        'txtSpargeWater
        '
        Me.txtSpargeWater.Location = New System.Drawing.Point(246, 85)
        Me.txtSpargeWater.Name = "txtSpargeWater"
        Me.txtSpargeWater.ReadOnly = True
        Me.txtSpargeWater.Size = New System.Drawing.Size(50, 20)
        Me.txtSpargeWater.TabIndex = 18
        Me.txtSpargeWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(27, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 13)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "Boil Volume (L)"
        '
        'txtBoilVolume
        '
        Me.txtBoilVolume.BackColor = System.Drawing.SystemColors.Control
        Me.txtBoilVolume.Location = New System.Drawing.Point(246, 23)
        Me.txtBoilVolume.Name = "txtBoilVolume"
        Me.txtBoilVolume.Size = New System.Drawing.Size(50, 20)
        Me.txtBoilVolume.TabIndex = 20
        Me.txtBoilVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabAtten
        '
        Me.TabAtten.Controls.Add(Me.PictureBox1)
        Me.TabAtten.Controls.Add(Me.txtBUGU)
        Me.TabAtten.Controls.Add(Me.GroupBox10)
        Me.TabAtten.Controls.Add(Me.GroupBox11)
        Me.TabAtten.Controls.Add(Me.GroupBox12)
        Me.TabAtten.Controls.Add(Me.GroupBox13)
        Me.TabAtten.Controls.Add(Me.GroupBox18)
        Me.TabAtten.Controls.Add(Me.GroupBox19)
        Me.TabAtten.Location = New System.Drawing.Point(4, 22)
        Me.TabAtten.Name = "TabAtten"
        Me.TabAtten.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAtten.Size = New System.Drawing.Size(1027, 528)
        Me.TabAtten.TabIndex = 1
        Me.TabAtten.Text = "Attenuation & ABV"
        Me.TabAtten.ToolTipText = "Calculation of attenuation alcohol ABV % in the beer"
        Me.TabAtten.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(8, 125)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(261, 351)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'txtBUGU
        '
        Me.txtBUGU.BackColor = System.Drawing.SystemColors.Control
        Me.txtBUGU.Location = New System.Drawing.Point(201, 94)
        Me.txtBUGU.Name = "txtBUGU"
        Me.txtBUGU.Size = New System.Drawing.Size(50, 20)
        Me.txtBUGU.TabIndex = 5
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtAttenuation)
        Me.GroupBox10.Location = New System.Drawing.Point(19, 77)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(75, 42)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Attenuation"
        '
        'txtAttenuation
        '
        Me.txtAttenuation.Location = New System.Drawing.Point(13, 16)
        Me.txtAttenuation.Name = "txtAttenuation"
        Me.txtAttenuation.ReadOnly = True
        Me.txtAttenuation.Size = New System.Drawing.Size(50, 20)
        Me.txtAttenuation.TabIndex = 2
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtFG)
        Me.GroupBox11.Location = New System.Drawing.Point(107, 23)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(75, 40)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "FG"
        '
        'txtFG
        '
        Me.txtFG.Location = New System.Drawing.Point(13, 14)
        Me.txtFG.Name = "txtFG"
        Me.txtFG.Size = New System.Drawing.Size(50, 20)
        Me.txtFG.TabIndex = 1
        Me.txtFG.Text = "1.012"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtABV)
        Me.GroupBox12.Location = New System.Drawing.Point(107, 79)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(75, 40)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "ABV %"
        '
        'txtABV
        '
        Me.txtABV.Location = New System.Drawing.Point(13, 14)
        Me.txtABV.Name = "txtABV"
        Me.txtABV.ReadOnly = True
        Me.txtABV.Size = New System.Drawing.Size(50, 20)
        Me.txtABV.TabIndex = 3
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtOG2)
        Me.GroupBox13.Location = New System.Drawing.Point(19, 23)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(75, 40)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "OG"
        '
        'txtOG2
        '
        Me.txtOG2.Location = New System.Drawing.Point(13, 14)
        Me.txtOG2.Name = "txtOG2"
        Me.txtOG2.Size = New System.Drawing.Size(50, 20)
        Me.txtOG2.TabIndex = 0
        Me.txtOG2.Text = "1.037"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.txtIBU)
        Me.GroupBox18.Location = New System.Drawing.Point(192, 23)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(75, 40)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "IBU"
        '
        'txtIBU
        '
        Me.txtIBU.Location = New System.Drawing.Point(12, 13)
        Me.txtIBU.Name = "txtIBU"
        Me.txtIBU.Size = New System.Drawing.Size(50, 20)
        Me.txtIBU.TabIndex = 6
        '
        'GroupBox19
        '
        Me.GroupBox19.Location = New System.Drawing.Point(188, 79)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(75, 40)
        Me.GroupBox19.TabIndex = 0
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "BU:GU"
        '
        'TabYeast
        '
        Me.TabYeast.Controls.Add(Me.GroupBox27)
        Me.TabYeast.Controls.Add(Me.GroupBox14)
        Me.TabYeast.Controls.Add(Me.chkDate)
        Me.TabYeast.Controls.Add(Me.GroupBox15)
        Me.TabYeast.Controls.Add(Me.GroupBox7)
        Me.TabYeast.Controls.Add(Me.GroupBox5)
        Me.TabYeast.Controls.Add(Me.cbBeerType)
        Me.TabYeast.Controls.Add(Me.GroupBox1)
        Me.TabYeast.Controls.Add(Me.GroupBox2)
        Me.TabYeast.Controls.Add(Me.GroupBox9)
        Me.TabYeast.Controls.Add(Me.GroupBox4)
        Me.TabYeast.Controls.Add(Me.btCalculate)
        Me.TabYeast.Controls.Add(Me.GroupBox3)
        Me.TabYeast.Controls.Add(Me.GroupBox6)
        Me.TabYeast.Controls.Add(Me.GroupBox8)
        Me.TabYeast.Location = New System.Drawing.Point(4, 22)
        Me.TabYeast.Name = "TabYeast"
        Me.TabYeast.Padding = New System.Windows.Forms.Padding(3)
        Me.TabYeast.Size = New System.Drawing.Size(1027, 528)
        Me.TabYeast.TabIndex = 0
        Me.TabYeast.Text = "Yeast Calculations"
        Me.TabYeast.ToolTipText = "Calculation of yeast cells needed for a good fermentation process"
        Me.TabYeast.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.cbPitchingRate)
        Me.GroupBox27.Location = New System.Drawing.Point(118, 21)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(81, 46)
        Me.GroupBox27.TabIndex = 34
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Pitching rate"
        '
        'cbPitchingRate
        '
        Me.cbPitchingRate.FormattingEnabled = True
        Me.cbPitchingRate.Items.AddRange(New Object() {"Normal", "High", "Low"})
        Me.cbPitchingRate.Location = New System.Drawing.Point(5, 16)
        Me.cbPitchingRate.Name = "cbPitchingRate"
        Me.cbPitchingRate.Size = New System.Drawing.Size(72, 21)
        Me.cbPitchingRate.TabIndex = 0
        Me.cbPitchingRate.Text = "Normal"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label6)
        Me.GroupBox14.Controls.Add(Me.txtNonYeast)
        Me.GroupBox14.Controls.Add(Me.Label2)
        Me.GroupBox14.Controls.Add(Me.Label1)
        Me.GroupBox14.Controls.Add(Me.trbNonYeast)
        Me.GroupBox14.Location = New System.Drawing.Point(205, 102)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(177, 79)
        Me.GroupBox14.TabIndex = 29
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Non-Yeast Percentage"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(100, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "%"
        '
        'txtNonYeast
        '
        Me.txtNonYeast.Location = New System.Drawing.Point(75, 15)
        Me.txtNonYeast.Name = "txtNonYeast"
        Me.txtNonYeast.Size = New System.Drawing.Size(23, 20)
        Me.txtNonYeast.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(142, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "25 %"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "0 %"
        '
        'trbNonYeast
        '
        Me.trbNonYeast.AutoSize = False
        Me.trbNonYeast.Location = New System.Drawing.Point(35, 37)
        Me.trbNonYeast.Maximum = 25
        Me.trbNonYeast.Name = "trbNonYeast"
        Me.trbNonYeast.Size = New System.Drawing.Size(104, 35)
        Me.trbNonYeast.TabIndex = 2
        Me.trbNonYeast.TickFrequency = 5
        Me.trbNonYeast.Value = 15
        '
        'chkDate
        '
        Me.chkDate.AutoSize = True
        Me.chkDate.Location = New System.Drawing.Point(27, 189)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.Size = New System.Drawing.Size(133, 17)
        Me.chkDate.TabIndex = 31
        Me.chkDate.Text = "Viability from exp. Date"
        Me.chkDate.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.txtYeastConcentration)
        Me.GroupBox15.Controls.Add(Me.Label3)
        Me.GroupBox15.Controls.Add(Me.Label4)
        Me.GroupBox15.Controls.Add(Me.trbYeastConcentration)
        Me.GroupBox15.Location = New System.Drawing.Point(205, 189)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(177, 81)
        Me.GroupBox15.TabIndex = 30
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Yeast Concentration - Billion/ml"
        '
        'txtYeastConcentration
        '
        Me.txtYeastConcentration.Location = New System.Drawing.Point(73, 16)
        Me.txtYeastConcentration.Name = "txtYeastConcentration"
        Me.txtYeastConcentration.Size = New System.Drawing.Size(25, 20)
        Me.txtYeastConcentration.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "1 "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(141, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "4.5"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblDryViability)
        Me.GroupBox7.Controls.Add(Me.txtDryYeast)
        Me.GroupBox7.Location = New System.Drawing.Point(22, 255)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(140, 74)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Grams of Dry Yeast"
        '
        'lblDryViability
        '
        Me.lblDryViability.AutoSize = True
        Me.lblDryViability.Location = New System.Drawing.Point(38, 50)
        Me.lblDryViability.Name = "lblDryViability"
        Me.lblDryViability.Size = New System.Drawing.Size(58, 13)
        Me.lblDryViability.TabIndex = 1
        Me.lblDryViability.Text = "DryViability"
        '
        'txtDryYeast
        '
        Me.txtDryYeast.Location = New System.Drawing.Point(22, 18)
        Me.txtDryYeast.Name = "txtDryYeast"
        Me.txtDryYeast.Size = New System.Drawing.Size(100, 20)
        Me.txtDryYeast.TabIndex = 0
        Me.txtDryYeast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblLiquidViability)
        Me.GroupBox5.Controls.Add(Me.txtWhiteLabs)
        Me.GroupBox5.Location = New System.Drawing.Point(22, 342)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(140, 74)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Liquid Yeast Packs"
        '
        'lblLiquidViability
        '
        Me.lblLiquidViability.AutoSize = True
        Me.lblLiquidViability.Location = New System.Drawing.Point(38, 48)
        Me.lblLiquidViability.Name = "lblLiquidViability"
        Me.lblLiquidViability.Size = New System.Drawing.Size(70, 13)
        Me.lblLiquidViability.TabIndex = 1
        Me.lblLiquidViability.Text = "LiquidViability"
        '
        'txtWhiteLabs
        '
        Me.txtWhiteLabs.Location = New System.Drawing.Point(22, 19)
        Me.txtWhiteLabs.Name = "txtWhiteLabs"
        Me.txtWhiteLabs.Size = New System.Drawing.Size(100, 20)
        Me.txtWhiteLabs.TabIndex = 0
        Me.txtWhiteLabs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbBeerType
        '
        Me.cbBeerType.FormattingEnabled = True
        Me.cbBeerType.Items.AddRange(New Object() {"Ale", "Lager", "Hybrid"})
        Me.cbBeerType.Location = New System.Drawing.Point(30, 36)
        Me.cbBeerType.Name = "cbBeerType"
        Me.cbBeerType.Size = New System.Drawing.Size(74, 21)
        Me.cbBeerType.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(22, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(90, 46)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Beer Type"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtOG)
        Me.GroupBox2.Location = New System.Drawing.Point(294, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(104, 46)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Observed Gravity"
        '
        'txtOG
        '
        Me.txtOG.Location = New System.Drawing.Point(12, 16)
        Me.txtOG.Name = "txtOG"
        Me.txtOG.Size = New System.Drawing.Size(78, 20)
        Me.txtOG.TabIndex = 18
        Me.txtOG.Text = "1.050"
        Me.txtOG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblSlurryViability)
        Me.GroupBox9.Controls.Add(Me.txtSlurry)
        Me.GroupBox9.Location = New System.Drawing.Point(205, 278)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(177, 74)
        Me.GroupBox9.TabIndex = 26
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Slurry to pitch (ml)"
        '
        'lblSlurryViability
        '
        Me.lblSlurryViability.AutoSize = True
        Me.lblSlurryViability.Location = New System.Drawing.Point(52, 49)
        Me.lblSlurryViability.Name = "lblSlurryViability"
        Me.lblSlurryViability.Size = New System.Drawing.Size(68, 13)
        Me.lblSlurryViability.TabIndex = 0
        Me.lblSlurryViability.Text = "SlurryViability"
        '
        'txtSlurry
        '
        Me.txtSlurry.Location = New System.Drawing.Point(35, 16)
        Me.txtSlurry.Name = "txtSlurry"
        Me.txtSlurry.Size = New System.Drawing.Size(104, 20)
        Me.txtSlurry.TabIndex = 1
        Me.txtSlurry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtCells)
        Me.GroupBox4.Location = New System.Drawing.Point(22, 84)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(140, 45)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Cells Needed [Billions]"
        '
        'txtCells
        '
        Me.txtCells.BackColor = System.Drawing.Color.White
        Me.txtCells.Location = New System.Drawing.Point(17, 18)
        Me.txtCells.Name = "txtCells"
        Me.txtCells.ReadOnly = True
        Me.txtCells.Size = New System.Drawing.Size(100, 20)
        Me.txtCells.TabIndex = 8
        Me.txtCells.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btCalculate
        '
        Me.btCalculate.Location = New System.Drawing.Point(260, 393)
        Me.btCalculate.Name = "btCalculate"
        Me.btCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btCalculate.TabIndex = 15
        Me.btCalculate.Text = "Calculate"
        Me.btCalculate.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtBatch)
        Me.GroupBox3.Location = New System.Drawing.Point(205, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(83, 46)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Batch (liters)"
        '
        'txtBatch
        '
        Me.txtBatch.Location = New System.Drawing.Point(11, 17)
        Me.txtBatch.Name = "txtBatch"
        Me.txtBatch.Size = New System.Drawing.Size(58, 20)
        Me.txtBatch.TabIndex = 5
        Me.txtBatch.Text = "28"
        Me.txtBatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.txtViability)
        Me.GroupBox6.Controls.Add(Me.dtpPackingDate)
        Me.GroupBox6.Location = New System.Drawing.Point(22, 144)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(140, 100)
        Me.GroupBox6.TabIndex = 33
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Yeast Viability"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(83, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "%"
        '
        'txtViability
        '
        Me.txtViability.Location = New System.Drawing.Point(54, 71)
        Me.txtViability.Name = "txtViability"
        Me.txtViability.Size = New System.Drawing.Size(26, 20)
        Me.txtViability.TabIndex = 0
        Me.txtViability.Text = "90"
        '
        'dtpPackingDate
        '
        Me.dtpPackingDate.Enabled = False
        Me.dtpPackingDate.Location = New System.Drawing.Point(7, 17)
        Me.dtpPackingDate.Name = "dtpPackingDate"
        Me.dtpPackingDate.Size = New System.Drawing.Size(124, 20)
        Me.dtpPackingDate.TabIndex = 20
        Me.dtpPackingDate.Value = New Date(2008, 9, 10, 0, 0, 0, 0)
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(198, 84)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(200, 281)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Pitching From Slurry"
        '
        'TabCollection
        '
        Me.TabCollection.Controls.Add(Me.TabYeast)
        Me.TabCollection.Controls.Add(Me.TabAtten)
        Me.TabCollection.Controls.Add(Me.TabWater)
        Me.TabCollection.Controls.Add(Me.TabWaterAjustments)
        Me.TabCollection.Controls.Add(Me.TabNedstik)
        Me.TabCollection.Controls.Add(Me.TabHopExtract)
        Me.TabCollection.Controls.Add(Me.TabSugar)
        Me.TabCollection.Controls.Add(Me.TabAbout)
        Me.TabCollection.Location = New System.Drawing.Point(0, 0)
        Me.TabCollection.Name = "TabCollection"
        Me.TabCollection.SelectedIndex = 0
        Me.TabCollection.Size = New System.Drawing.Size(1035, 554)
        Me.TabCollection.TabIndex = 0
        '
        'TabWaterAjustments
        '
        Me.TabWaterAjustments.Controls.Add(Me.chkOnTop)
        Me.TabWaterAjustments.Controls.Add(Me.txtHårdhed_added)
        Me.TabWaterAjustments.Controls.Add(Me.txtHårdhed_basewater)
        Me.TabWaterAjustments.Controls.Add(Me.cmdCalculate)
        Me.TabWaterAjustments.Controls.Add(Me.GroupBox44)
        Me.TabWaterAjustments.Controls.Add(Me.GroupBox52)
        Me.TabWaterAjustments.Controls.Add(Me.GroupBox30)
        Me.TabWaterAjustments.Controls.Add(Me.GroupBox42)
        Me.TabWaterAjustments.Controls.Add(Me.GroupBox64)
        Me.TabWaterAjustments.Controls.Add(Me.GroupBox65)
        Me.TabWaterAjustments.Location = New System.Drawing.Point(4, 22)
        Me.TabWaterAjustments.Name = "TabWaterAjustments"
        Me.TabWaterAjustments.Size = New System.Drawing.Size(1027, 528)
        Me.TabWaterAjustments.TabIndex = 6
        Me.TabWaterAjustments.Text = "Water Adjustments"
        Me.TabWaterAjustments.UseVisualStyleBackColor = True
        '
        'chkOnTop
        '
        Me.chkOnTop.AutoSize = True
        Me.chkOnTop.Location = New System.Drawing.Point(934, 497)
        Me.chkOnTop.Name = "chkOnTop"
        Me.chkOnTop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkOnTop.Size = New System.Drawing.Size(58, 17)
        Me.chkOnTop.TabIndex = 30
        Me.chkOnTop.Text = "On top"
        Me.chkOnTop.UseVisualStyleBackColor = True
        '
        'txtHårdhed_added
        '
        Me.txtHårdhed_added.BackColor = System.Drawing.SystemColors.Control
        Me.txtHårdhed_added.Location = New System.Drawing.Point(906, 137)
        Me.txtHårdhed_added.Name = "txtHårdhed_added"
        Me.txtHårdhed_added.Size = New System.Drawing.Size(70, 20)
        Me.txtHårdhed_added.TabIndex = 29
        Me.txtHårdhed_added.Text = "10"
        Me.txtHårdhed_added.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHårdhed_basewater
        '
        Me.txtHårdhed_basewater.BackColor = System.Drawing.SystemColors.Control
        Me.txtHårdhed_basewater.Location = New System.Drawing.Point(905, 49)
        Me.txtHårdhed_basewater.Name = "txtHårdhed_basewater"
        Me.txtHårdhed_basewater.Size = New System.Drawing.Size(70, 20)
        Me.txtHårdhed_basewater.TabIndex = 28
        Me.txtHårdhed_basewater.Text = "10"
        Me.txtHårdhed_basewater.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdCalculate
        '
        Me.cmdCalculate.Location = New System.Drawing.Point(649, 490)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.Size = New System.Drawing.Size(86, 26)
        Me.cmdCalculate.TabIndex = 17
        Me.cmdCalculate.Text = "Calculate"
        Me.cmdCalculate.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.GroupBox85)
        Me.GroupBox44.Controls.Add(Me.GroupBox45)
        Me.GroupBox44.Controls.Add(Me.GroupBox46)
        Me.GroupBox44.Controls.Add(Me.GroupBox47)
        Me.GroupBox44.Controls.Add(Me.GroupBox48)
        Me.GroupBox44.Controls.Add(Me.GroupBox49)
        Me.GroupBox44.Controls.Add(Me.GroupBox50)
        Me.GroupBox44.Controls.Add(Me.GroupBox51)
        Me.GroupBox44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox44.Location = New System.Drawing.Point(8, 190)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(998, 70)
        Me.GroupBox44.TabIndex = 24
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Residual Alkalinity and Ion Concentration in the Mash"
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.txtSO4Mash)
        Me.GroupBox45.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox45.Location = New System.Drawing.Point(495, 19)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox45.TabIndex = 17
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "SO4 [PPM]"
        '
        'txtSO4Mash
        '
        Me.txtSO4Mash.BackColor = System.Drawing.SystemColors.Control
        Me.txtSO4Mash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSO4Mash.Location = New System.Drawing.Point(25, 17)
        Me.txtSO4Mash.Name = "txtSO4Mash"
        Me.txtSO4Mash.Size = New System.Drawing.Size(70, 20)
        Me.txtSO4Mash.TabIndex = 1
        Me.txtSO4Mash.TabStop = False
        Me.txtSO4Mash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.txtClMash)
        Me.GroupBox46.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox46.Location = New System.Drawing.Point(619, 19)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox46.TabIndex = 15
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Cl [PPM)"
        '
        'txtClMash
        '
        Me.txtClMash.BackColor = System.Drawing.SystemColors.Control
        Me.txtClMash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtClMash.Location = New System.Drawing.Point(25, 17)
        Me.txtClMash.Name = "txtClMash"
        Me.txtClMash.Size = New System.Drawing.Size(70, 20)
        Me.txtClMash.TabIndex = 1
        Me.txtClMash.TabStop = False
        Me.txtClMash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.txtNaMash)
        Me.GroupBox47.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox47.Location = New System.Drawing.Point(742, 19)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox47.TabIndex = 16
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Na [PPM]"
        '
        'txtNaMash
        '
        Me.txtNaMash.BackColor = System.Drawing.SystemColors.Control
        Me.txtNaMash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNaMash.Location = New System.Drawing.Point(25, 16)
        Me.txtNaMash.Name = "txtNaMash"
        Me.txtNaMash.Size = New System.Drawing.Size(70, 20)
        Me.txtNaMash.TabIndex = 1
        Me.txtNaMash.TabStop = False
        Me.txtNaMash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.txtHCO3Mash)
        Me.GroupBox48.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox48.Location = New System.Drawing.Point(372, 19)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox48.TabIndex = 14
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "HCO3[PPM]"
        '
        'txtHCO3Mash
        '
        Me.txtHCO3Mash.BackColor = System.Drawing.SystemColors.Control
        Me.txtHCO3Mash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHCO3Mash.Location = New System.Drawing.Point(24, 17)
        Me.txtHCO3Mash.Name = "txtHCO3Mash"
        Me.txtHCO3Mash.Size = New System.Drawing.Size(70, 20)
        Me.txtHCO3Mash.TabIndex = 1
        Me.txtHCO3Mash.TabStop = False
        Me.txtHCO3Mash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.txtMgMash)
        Me.GroupBox49.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox49.Location = New System.Drawing.Point(250, 19)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox49.TabIndex = 12
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Mg [PPM)"
        '
        'txtMgMash
        '
        Me.txtMgMash.BackColor = System.Drawing.SystemColors.Control
        Me.txtMgMash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMgMash.Location = New System.Drawing.Point(25, 17)
        Me.txtMgMash.Name = "txtMgMash"
        Me.txtMgMash.Size = New System.Drawing.Size(70, 20)
        Me.txtMgMash.TabIndex = 1
        Me.txtMgMash.TabStop = False
        Me.txtMgMash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.picRA)
        Me.GroupBox50.Controls.Add(Me.txtRA)
        Me.GroupBox50.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox50.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox50.TabIndex = 5
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "RA [PPM CaCO3]"
        '
        'picRA
        '
        Me.picRA.Image = My.Resources.Resources.info
        Me.picRA.Location = New System.Drawing.Point(94, 17)
        Me.picRA.Name = "picRA"
        Me.picRA.Size = New System.Drawing.Size(18, 19)
        Me.picRA.TabIndex = 5
        Me.picRA.TabStop = False
        '
        'txtRA
        '
        Me.txtRA.BackColor = System.Drawing.SystemColors.Control
        Me.txtRA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRA.Location = New System.Drawing.Point(21, 17)
        Me.txtRA.Name = "txtRA"
        Me.txtRA.Size = New System.Drawing.Size(70, 20)
        Me.txtRA.TabIndex = 0
        Me.txtRA.TabStop = False
        Me.txtRA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.txtCaMash)
        Me.GroupBox51.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox51.Location = New System.Drawing.Point(128, 19)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox51.TabIndex = 13
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Ca [PPM]"
        '
        'txtCaMash
        '
        Me.txtCaMash.BackColor = System.Drawing.SystemColors.Control
        Me.txtCaMash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCaMash.Location = New System.Drawing.Point(25, 17)
        Me.txtCaMash.Name = "txtCaMash"
        Me.txtCaMash.Size = New System.Drawing.Size(70, 20)
        Me.txtCaMash.TabIndex = 1
        Me.txtCaMash.TabStop = False
        Me.txtCaMash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.GroupBox56)
        Me.GroupBox52.Controls.Add(Me.GroupBox53)
        Me.GroupBox52.Controls.Add(Me.GroupBox54)
        Me.GroupBox52.Controls.Add(Me.GroupBox55)
        Me.GroupBox52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox52.Location = New System.Drawing.Point(8, 458)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(509, 70)
        Me.GroupBox52.TabIndex = 27
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Sparge Water Acidification"
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.txtBaseWaterpH)
        Me.GroupBox56.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox56.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox56.TabIndex = 18
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Base Water pH"
        '
        'txtBaseWaterpH
        '
        Me.txtBaseWaterpH.Location = New System.Drawing.Point(25, 17)
        Me.txtBaseWaterpH.Name = "txtBaseWaterpH"
        Me.txtBaseWaterpH.Size = New System.Drawing.Size(70, 20)
        Me.txtBaseWaterpH.TabIndex = 15
        Me.txtBaseWaterpH.Text = "7,8"
        Me.txtBaseWaterpH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.txtCalculated_Laktol_Needed)
        Me.GroupBox53.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox53.Location = New System.Drawing.Point(372, 19)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox53.TabIndex = 17
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Lactic Acid 80% [ml]"
        '
        'txtCalculated_Laktol_Needed
        '
        Me.txtCalculated_Laktol_Needed.BackColor = System.Drawing.SystemColors.Control
        Me.txtCalculated_Laktol_Needed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalculated_Laktol_Needed.Location = New System.Drawing.Point(25, 17)
        Me.txtCalculated_Laktol_Needed.Name = "txtCalculated_Laktol_Needed"
        Me.txtCalculated_Laktol_Needed.Size = New System.Drawing.Size(70, 20)
        Me.txtCalculated_Laktol_Needed.TabIndex = 20
        Me.txtCalculated_Laktol_Needed.TabStop = False
        Me.txtCalculated_Laktol_Needed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.txtSpargeWaterVolume)
        Me.GroupBox54.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox54.Location = New System.Drawing.Point(250, 19)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox54.TabIndex = 16
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Sparge Water [l]"
        '
        'txtSpargeWaterVolume
        '
        Me.txtSpargeWaterVolume.BackColor = System.Drawing.SystemColors.Control
        Me.txtSpargeWaterVolume.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSpargeWaterVolume.Location = New System.Drawing.Point(25, 17)
        Me.txtSpargeWaterVolume.Name = "txtSpargeWaterVolume"
        Me.txtSpargeWaterVolume.Size = New System.Drawing.Size(70, 20)
        Me.txtSpargeWaterVolume.TabIndex = 1
        Me.txtSpargeWaterVolume.TabStop = False
        Me.txtSpargeWaterVolume.Text = "30"
        Me.txtSpargeWaterVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.txtSpargepH)
        Me.GroupBox55.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox55.Location = New System.Drawing.Point(128, 19)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox55.TabIndex = 16
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Sparge pH"
        '
        'txtSpargepH
        '
        Me.txtSpargepH.Location = New System.Drawing.Point(25, 17)
        Me.txtSpargepH.Name = "txtSpargepH"
        Me.txtSpargepH.Size = New System.Drawing.Size(70, 20)
        Me.txtSpargepH.TabIndex = 16
        Me.txtSpargepH.Text = "6"
        Me.txtSpargepH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.GroupBox69)
        Me.GroupBox30.Controls.Add(Me.GroupBox31)
        Me.GroupBox30.Controls.Add(Me.GroupBox32)
        Me.GroupBox30.Controls.Add(Me.GroupBox33)
        Me.GroupBox30.Controls.Add(Me.GroupBox34)
        Me.GroupBox30.Controls.Add(Me.GroupBox35)
        Me.GroupBox30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox30.Location = New System.Drawing.Point(8, 371)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(755, 70)
        Me.GroupBox30.TabIndex = 26
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Ion Concentration in the Final Beer"
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.picSO4toClRatio)
        Me.GroupBox69.Controls.Add(Me.txtSO4_to_Cl_ratio)
        Me.GroupBox69.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox69.Location = New System.Drawing.Point(626, 14)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox69.TabIndex = 21
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "SO4 to Cl Ratio"
        '
        'picSO4toClRatio
        '
        Me.picSO4toClRatio.Image = My.Resources.Resources.info
        Me.picSO4toClRatio.Location = New System.Drawing.Point(86, 17)
        Me.picSO4toClRatio.Name = "picSO4toClRatio"
        Me.picSO4toClRatio.Size = New System.Drawing.Size(18, 19)
        Me.picSO4toClRatio.TabIndex = 4
        Me.picSO4toClRatio.TabStop = False
        '
        'txtSO4_to_Cl_ratio
        '
        Me.txtSO4_to_Cl_ratio.BackColor = System.Drawing.SystemColors.Control
        Me.txtSO4_to_Cl_ratio.Location = New System.Drawing.Point(13, 17)
        Me.txtSO4_to_Cl_ratio.Name = "txtSO4_to_Cl_ratio"
        Me.txtSO4_to_Cl_ratio.Size = New System.Drawing.Size(70, 20)
        Me.txtSO4_to_Cl_ratio.TabIndex = 1
        Me.txtSO4_to_Cl_ratio.TabStop = False
        Me.txtSO4_to_Cl_ratio.Text = "10"
        Me.txtSO4_to_Cl_ratio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.picSO4)
        Me.GroupBox31.Controls.Add(Me.txtSO4Beer)
        Me.GroupBox31.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox31.Location = New System.Drawing.Point(501, 14)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox31.TabIndex = 20
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "SO4 [PPM]"
        '
        'picSO4
        '
        Me.picSO4.Image = My.Resources.Resources.info
        Me.picSO4.Location = New System.Drawing.Point(86, 17)
        Me.picSO4.Name = "picSO4"
        Me.picSO4.Size = New System.Drawing.Size(18, 19)
        Me.picSO4.TabIndex = 4
        Me.picSO4.TabStop = False
        '
        'txtSO4Beer
        '
        Me.txtSO4Beer.BackColor = System.Drawing.SystemColors.Control
        Me.txtSO4Beer.Location = New System.Drawing.Point(13, 17)
        Me.txtSO4Beer.Name = "txtSO4Beer"
        Me.txtSO4Beer.Size = New System.Drawing.Size(70, 20)
        Me.txtSO4Beer.TabIndex = 1
        Me.txtSO4Beer.TabStop = False
        Me.txtSO4Beer.Text = "10"
        Me.txtSO4Beer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.picCl)
        Me.GroupBox32.Controls.Add(Me.txtClBeer)
        Me.GroupBox32.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox32.Location = New System.Drawing.Point(252, 14)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox32.TabIndex = 18
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Cl [PPM)"
        '
        'picCl
        '
        Me.picCl.Image = My.Resources.Resources.info
        Me.picCl.Location = New System.Drawing.Point(87, 18)
        Me.picCl.Name = "picCl"
        Me.picCl.Size = New System.Drawing.Size(18, 19)
        Me.picCl.TabIndex = 3
        Me.picCl.TabStop = False
        '
        'txtClBeer
        '
        Me.txtClBeer.BackColor = System.Drawing.SystemColors.Control
        Me.txtClBeer.Location = New System.Drawing.Point(14, 17)
        Me.txtClBeer.Name = "txtClBeer"
        Me.txtClBeer.Size = New System.Drawing.Size(70, 20)
        Me.txtClBeer.TabIndex = 1
        Me.txtClBeer.TabStop = False
        Me.txtClBeer.Text = "27"
        Me.txtClBeer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.picNa)
        Me.GroupBox33.Controls.Add(Me.txtNaBeer)
        Me.GroupBox33.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox33.Location = New System.Drawing.Point(377, 14)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox33.TabIndex = 19
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Na [PPM]"
        '
        'picNa
        '
        Me.picNa.Image = My.Resources.Resources.info
        Me.picNa.Location = New System.Drawing.Point(85, 18)
        Me.picNa.Name = "picNa"
        Me.picNa.Size = New System.Drawing.Size(18, 19)
        Me.picNa.TabIndex = 3
        Me.picNa.TabStop = False
        '
        'txtNaBeer
        '
        Me.txtNaBeer.BackColor = System.Drawing.SystemColors.Control
        Me.txtNaBeer.Location = New System.Drawing.Point(13, 17)
        Me.txtNaBeer.Name = "txtNaBeer"
        Me.txtNaBeer.Size = New System.Drawing.Size(70, 20)
        Me.txtNaBeer.TabIndex = 1
        Me.txtNaBeer.TabStop = False
        Me.txtNaBeer.Text = "18"
        Me.txtNaBeer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.picMg)
        Me.GroupBox34.Controls.Add(Me.txtMgBeer)
        Me.GroupBox34.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox34.Location = New System.Drawing.Point(138, 14)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(107, 43)
        Me.GroupBox34.TabIndex = 7
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Mg [PPM]"
        '
        'picMg
        '
        Me.picMg.Image = My.Resources.Resources.info
        Me.picMg.Location = New System.Drawing.Point(87, 17)
        Me.picMg.Name = "picMg"
        Me.picMg.Size = New System.Drawing.Size(18, 19)
        Me.picMg.TabIndex = 3
        Me.picMg.TabStop = False
        '
        'txtMgBeer
        '
        Me.txtMgBeer.BackColor = System.Drawing.SystemColors.Control
        Me.txtMgBeer.Location = New System.Drawing.Point(15, 16)
        Me.txtMgBeer.Name = "txtMgBeer"
        Me.txtMgBeer.Size = New System.Drawing.Size(70, 20)
        Me.txtMgBeer.TabIndex = 2
        Me.txtMgBeer.TabStop = False
        Me.txtMgBeer.Text = "5"
        Me.txtMgBeer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.picCa)
        Me.GroupBox35.Controls.Add(Me.txtCaBeer)
        Me.GroupBox35.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox35.Location = New System.Drawing.Point(8, 14)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(124, 43)
        Me.GroupBox35.TabIndex = 6
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Ca [PPM]"
        '
        'picCa
        '
        Me.picCa.Image = CType(resources.GetObject("picCa.Image"), System.Drawing.Image)
        Me.picCa.Location = New System.Drawing.Point(97, 18)
        Me.picCa.Name = "picCa"
        Me.picCa.Size = New System.Drawing.Size(18, 18)
        Me.picCa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCa.TabIndex = 2
        Me.picCa.TabStop = False
        '
        'txtCaBeer
        '
        Me.txtCaBeer.BackColor = System.Drawing.SystemColors.Control
        Me.txtCaBeer.Location = New System.Drawing.Point(24, 17)
        Me.txtCaBeer.Name = "txtCaBeer"
        Me.txtCaBeer.Size = New System.Drawing.Size(70, 20)
        Me.txtCaBeer.TabIndex = 1
        Me.txtCaBeer.TabStop = False
        Me.txtCaBeer.Text = "46"
        Me.txtCaBeer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.GroupBox83)
        Me.GroupBox42.Controls.Add(Me.GroupBox38)
        Me.GroupBox42.Controls.Add(Me.GroupBox40)
        Me.GroupBox42.Controls.Add(Me.GroupBox41)
        Me.GroupBox42.Controls.Add(Me.GroupBox43)
        Me.GroupBox42.Controls.Add(Me.GroupBox57)
        Me.GroupBox42.Controls.Add(Me.GroupBox58)
        Me.GroupBox42.Controls.Add(Me.GroupBox59)
        Me.GroupBox42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox42.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(998, 70)
        Me.GroupBox42.TabIndex = 22
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Base Water Amount and Ion Concentration"
        '
        'GroupBox83
        '
        Me.GroupBox83.Location = New System.Drawing.Point(871, 14)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox83.TabIndex = 23
        Me.GroupBox83.TabStop = False
        Me.GroupBox83.Text = "Hardness"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.txtMashWaterAmount)
        Me.GroupBox38.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox38.Location = New System.Drawing.Point(7, 14)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox38.TabIndex = 22
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Mash Water [L]"
        '
        'txtMashWaterAmount
        '
        Me.txtMashWaterAmount.BackColor = System.Drawing.SystemColors.Control
        Me.txtMashWaterAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMashWaterAmount.Location = New System.Drawing.Point(25, 17)
        Me.txtMashWaterAmount.Name = "txtMashWaterAmount"
        Me.txtMashWaterAmount.Size = New System.Drawing.Size(70, 20)
        Me.txtMashWaterAmount.TabIndex = 1
        Me.txtMashWaterAmount.Text = "0"
        Me.txtMashWaterAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.txtSO4)
        Me.GroupBox40.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox40.Location = New System.Drawing.Point(742, 14)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox40.TabIndex = 20
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "SO4 [PPM]"
        '
        'txtSO4
        '
        Me.txtSO4.Location = New System.Drawing.Point(25, 17)
        Me.txtSO4.Name = "txtSO4"
        Me.txtSO4.Size = New System.Drawing.Size(70, 20)
        Me.txtSO4.TabIndex = 7
        Me.txtSO4.Text = "10"
        Me.txtSO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.txtCl)
        Me.GroupBox41.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox41.Location = New System.Drawing.Point(495, 14)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox41.TabIndex = 18
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Cl [PPM)"
        '
        'txtCl
        '
        Me.txtCl.Location = New System.Drawing.Point(25, 17)
        Me.txtCl.Name = "txtCl"
        Me.txtCl.Size = New System.Drawing.Size(70, 20)
        Me.txtCl.TabIndex = 5
        Me.txtCl.Text = "27"
        Me.txtCl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.txtNa)
        Me.GroupBox43.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox43.Location = New System.Drawing.Point(619, 14)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox43.TabIndex = 19
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Na [PPM]"
        '
        'txtNa
        '
        Me.txtNa.Location = New System.Drawing.Point(25, 17)
        Me.txtNa.Name = "txtNa"
        Me.txtNa.Size = New System.Drawing.Size(70, 20)
        Me.txtNa.TabIndex = 6
        Me.txtNa.Text = "18"
        Me.txtNa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.txtMg)
        Me.GroupBox57.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox57.Location = New System.Drawing.Point(250, 14)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox57.TabIndex = 7
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Mg [PPM]"
        '
        'txtMg
        '
        Me.txtMg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMg.Location = New System.Drawing.Point(25, 17)
        Me.txtMg.Name = "txtMg"
        Me.txtMg.Size = New System.Drawing.Size(79, 20)
        Me.txtMg.TabIndex = 3
        Me.txtMg.Text = "5"
        Me.txtMg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.txtCa)
        Me.GroupBox58.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox58.Location = New System.Drawing.Point(128, 14)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox58.TabIndex = 6
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Ca [PPM]"
        '
        'txtCa
        '
        Me.txtCa.Location = New System.Drawing.Point(25, 17)
        Me.txtCa.Name = "txtCa"
        Me.txtCa.Size = New System.Drawing.Size(70, 20)
        Me.txtCa.TabIndex = 2
        Me.txtCa.Text = "46"
        Me.txtCa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.txtHCO3)
        Me.GroupBox59.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox59.Location = New System.Drawing.Point(372, 14)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox59.TabIndex = 7
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "HCO3 [PPM)"
        '
        'txtHCO3
        '
        Me.txtHCO3.Location = New System.Drawing.Point(25, 17)
        Me.txtHCO3.Name = "txtHCO3"
        Me.txtHCO3.Size = New System.Drawing.Size(70, 20)
        Me.txtHCO3.TabIndex = 4
        Me.txtHCO3.Text = "150"
        Me.txtHCO3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.picEBC)
        Me.GroupBox64.Controls.Add(Me.GroupBox28)
        Me.GroupBox64.Controls.Add(Me.GroupBox29)
        Me.GroupBox64.Controls.Add(Me.GroupBox36)
        Me.GroupBox64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox64.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(778, 72)
        Me.GroupBox64.TabIndex = 25
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "Optimum Beer Colour Range in Relation to Residual Alkalinity"
        '
        'picEBC
        '
        Me.picEBC.Image = My.Resources.Resources.info
        Me.picEBC.Location = New System.Drawing.Point(749, 34)
        Me.picEBC.Name = "picEBC"
        Me.picEBC.Size = New System.Drawing.Size(18, 19)
        Me.picEBC.TabIndex = 18
        Me.picEBC.TabStop = False
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.picEBCaverage)
        Me.GroupBox28.Controls.Add(Me.txt_EBC_Average)
        Me.GroupBox28.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox28.Location = New System.Drawing.Point(497, 19)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(241, 43)
        Me.GroupBox28.TabIndex = 17
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "EBC Average"
        '
        'picEBCaverage
        '
        Me.picEBCaverage.BackColor = System.Drawing.Color.Red
        Me.picEBCaverage.Location = New System.Drawing.Point(149, 17)
        Me.picEBCaverage.Name = "picEBCaverage"
        Me.picEBCaverage.Size = New System.Drawing.Size(70, 20)
        Me.picEBCaverage.TabIndex = 0
        Me.picEBCaverage.TabStop = False
        '
        'txt_EBC_Average
        '
        Me.txt_EBC_Average.BackColor = System.Drawing.SystemColors.Control
        Me.txt_EBC_Average.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_EBC_Average.Location = New System.Drawing.Point(25, 17)
        Me.txt_EBC_Average.Name = "txt_EBC_Average"
        Me.txt_EBC_Average.Size = New System.Drawing.Size(70, 20)
        Me.txt_EBC_Average.TabIndex = 20
        Me.txt_EBC_Average.TabStop = False
        Me.txt_EBC_Average.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.picEBChigh)
        Me.GroupBox29.Controls.Add(Me.txtEBC_High)
        Me.GroupBox29.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox29.Location = New System.Drawing.Point(252, 19)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(239, 43)
        Me.GroupBox29.TabIndex = 16
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "EBC High"
        '
        'picEBChigh
        '
        Me.picEBChigh.BackColor = System.Drawing.Color.Red
        Me.picEBChigh.Location = New System.Drawing.Point(147, 17)
        Me.picEBChigh.Name = "picEBChigh"
        Me.picEBChigh.Size = New System.Drawing.Size(70, 20)
        Me.picEBChigh.TabIndex = 2
        Me.picEBChigh.TabStop = False
        '
        'txtEBC_High
        '
        Me.txtEBC_High.BackColor = System.Drawing.SystemColors.Control
        Me.txtEBC_High.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEBC_High.Location = New System.Drawing.Point(25, 17)
        Me.txtEBC_High.Name = "txtEBC_High"
        Me.txtEBC_High.Size = New System.Drawing.Size(70, 20)
        Me.txtEBC_High.TabIndex = 1
        Me.txtEBC_High.TabStop = False
        Me.txtEBC_High.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.picEBClow)
        Me.GroupBox36.Controls.Add(Me.txtEBC_Low)
        Me.GroupBox36.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox36.Location = New System.Drawing.Point(9, 19)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(238, 43)
        Me.GroupBox36.TabIndex = 16
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "EBC Low"
        '
        'picEBClow
        '
        Me.picEBClow.BackColor = System.Drawing.Color.Red
        Me.picEBClow.Location = New System.Drawing.Point(146, 17)
        Me.picEBClow.Name = "picEBClow"
        Me.picEBClow.Size = New System.Drawing.Size(70, 20)
        Me.picEBClow.TabIndex = 1
        Me.picEBClow.TabStop = False
        '
        'txtEBC_Low
        '
        Me.txtEBC_Low.BackColor = System.Drawing.SystemColors.Control
        Me.txtEBC_Low.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEBC_Low.Location = New System.Drawing.Point(25, 17)
        Me.txtEBC_Low.Name = "txtEBC_Low"
        Me.txtEBC_Low.Size = New System.Drawing.Size(70, 20)
        Me.txtEBC_Low.TabIndex = 1
        Me.txtEBC_Low.TabStop = False
        Me.txtEBC_Low.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.GroupBox84)
        Me.GroupBox65.Controls.Add(Me.GroupBox37)
        Me.GroupBox65.Controls.Add(Me.GroupBox39)
        Me.GroupBox65.Controls.Add(Me.GroupBox60)
        Me.GroupBox65.Controls.Add(Me.GroupBox62)
        Me.GroupBox65.Controls.Add(Me.GroupBox63)
        Me.GroupBox65.Controls.Add(Me.GroupBox61)
        Me.GroupBox65.Controls.Add(Me.GroupBox66)
        Me.GroupBox65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox65.Location = New System.Drawing.Point(8, 105)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(998, 70)
        Me.GroupBox65.TabIndex = 23
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = "Salt and Acid Additions"
        '
        'GroupBox84
        '
        Me.GroupBox84.Location = New System.Drawing.Point(871, 15)
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox84.TabIndex = 24
        Me.GroupBox84.TabStop = False
        Me.GroupBox84.Text = "Hardness added"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.txtAddLaktol)
        Me.GroupBox37.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox37.Location = New System.Drawing.Point(742, 15)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox37.TabIndex = 13
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Lactic Acid 80% [ml]"
        '
        'txtAddLaktol
        '
        Me.txtAddLaktol.Location = New System.Drawing.Point(25, 17)
        Me.txtAddLaktol.Name = "txtAddLaktol"
        Me.txtAddLaktol.Size = New System.Drawing.Size(70, 20)
        Me.txtAddLaktol.TabIndex = 14
        Me.txtAddLaktol.Text = "0"
        Me.txtAddLaktol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.txtAddTableSalt)
        Me.GroupBox39.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox39.Location = New System.Drawing.Point(619, 15)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox39.TabIndex = 12
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Table Salt [g]"
        '
        'txtAddTableSalt
        '
        Me.txtAddTableSalt.Location = New System.Drawing.Point(25, 17)
        Me.txtAddTableSalt.Name = "txtAddTableSalt"
        Me.txtAddTableSalt.Size = New System.Drawing.Size(70, 20)
        Me.txtAddTableSalt.TabIndex = 13
        Me.txtAddTableSalt.Text = "0"
        Me.txtAddTableSalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.txtAddChalk)
        Me.GroupBox60.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox60.Location = New System.Drawing.Point(372, 15)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox60.TabIndex = 7
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Chalk [g]"
        '
        'txtAddChalk
        '
        Me.txtAddChalk.Location = New System.Drawing.Point(25, 17)
        Me.txtAddChalk.Name = "txtAddChalk"
        Me.txtAddChalk.Size = New System.Drawing.Size(70, 20)
        Me.txtAddChalk.TabIndex = 11
        Me.txtAddChalk.Text = "0"
        Me.txtAddChalk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.txtAddBakingSoda)
        Me.GroupBox62.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox62.Location = New System.Drawing.Point(495, 15)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox62.TabIndex = 11
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Baking Soda [g]"
        '
        'txtAddBakingSoda
        '
        Me.txtAddBakingSoda.Location = New System.Drawing.Point(25, 17)
        Me.txtAddBakingSoda.Name = "txtAddBakingSoda"
        Me.txtAddBakingSoda.Size = New System.Drawing.Size(70, 20)
        Me.txtAddBakingSoda.TabIndex = 12
        Me.txtAddBakingSoda.Text = "0"
        Me.txtAddBakingSoda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.txtAddEpsum)
        Me.GroupBox63.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox63.Location = New System.Drawing.Point(250, 15)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox63.TabIndex = 7
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "Epsom Salt [g]"
        '
        'txtAddEpsum
        '
        Me.txtAddEpsum.Location = New System.Drawing.Point(25, 17)
        Me.txtAddEpsum.Name = "txtAddEpsum"
        Me.txtAddEpsum.Size = New System.Drawing.Size(70, 20)
        Me.txtAddEpsum.TabIndex = 10
        Me.txtAddEpsum.Text = "0"
        Me.txtAddEpsum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.txtAddCaCl)
        Me.GroupBox61.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox61.Location = New System.Drawing.Point(128, 15)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox61.TabIndex = 7
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Calcium Chlorid [g]"
        '
        'txtAddCaCl
        '
        Me.txtAddCaCl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddCaCl.Location = New System.Drawing.Point(25, 17)
        Me.txtAddCaCl.Name = "txtAddCaCl"
        Me.txtAddCaCl.Size = New System.Drawing.Size(79, 20)
        Me.txtAddCaCl.TabIndex = 9
        Me.txtAddCaCl.Text = "0"
        Me.txtAddCaCl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.txtAddGypsum)
        Me.GroupBox66.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox66.Location = New System.Drawing.Point(7, 15)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(117, 43)
        Me.GroupBox66.TabIndex = 7
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "Gypsum [g]"
        '
        'txtAddGypsum
        '
        Me.txtAddGypsum.Location = New System.Drawing.Point(25, 17)
        Me.txtAddGypsum.Name = "txtAddGypsum"
        Me.txtAddGypsum.Size = New System.Drawing.Size(70, 20)
        Me.txtAddGypsum.TabIndex = 8
        Me.txtAddGypsum.Text = "0"
        Me.txtAddGypsum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabHopExtract
        '
        Me.TabHopExtract.Controls.Add(Me.GroupBox82)
        Me.TabHopExtract.Location = New System.Drawing.Point(4, 22)
        Me.TabHopExtract.Name = "TabHopExtract"
        Me.TabHopExtract.Size = New System.Drawing.Size(1027, 528)
        Me.TabHopExtract.TabIndex = 9
        Me.TabHopExtract.Text = "Hop Extract"
        Me.TabHopExtract.UseVisualStyleBackColor = True
        '
        'GroupBox82
        '
        Me.GroupBox82.Controls.Add(Me.btHopExtract)
        Me.GroupBox82.Controls.Add(Me.GroupBox81)
        Me.GroupBox82.Controls.Add(Me.txtExtractHoppedAmountWort)
        Me.GroupBox82.Controls.Add(Me.TxtHopExtractConc)
        Me.GroupBox82.Controls.Add(Me.GroupBox78)
        Me.GroupBox82.Controls.Add(Me.GroupBox79)
        Me.GroupBox82.Controls.Add(Me.GroupBox80)
        Me.GroupBox82.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox82.Name = "GroupBox82"
        Me.GroupBox82.Size = New System.Drawing.Size(629, 98)
        Me.GroupBox82.TabIndex = 8
        Me.GroupBox82.TabStop = False
        Me.GroupBox82.Text = "Adding Hop Extract to Increase Bitterness"
        '
        'btHopExtract
        '
        Me.btHopExtract.Location = New System.Drawing.Point(532, 51)
        Me.btHopExtract.Name = "btHopExtract"
        Me.btHopExtract.Size = New System.Drawing.Size(75, 23)
        Me.btHopExtract.TabIndex = 7
        Me.btHopExtract.Text = "Calculate"
        Me.btHopExtract.UseVisualStyleBackColor = True
        '
        'GroupBox81
        '
        Me.GroupBox81.Controls.Add(Me.txtHopExtractNeeded)
        Me.GroupBox81.Location = New System.Drawing.Point(401, 28)
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.Size = New System.Drawing.Size(110, 55)
        Me.GroupBox81.TabIndex = 6
        Me.GroupBox81.TabStop = False
        Me.GroupBox81.Text = "Extract Needed [g]"
        '
        'txtHopExtractNeeded
        '
        Me.txtHopExtractNeeded.BackColor = System.Drawing.SystemColors.Control
        Me.txtHopExtractNeeded.Location = New System.Drawing.Point(13, 23)
        Me.txtHopExtractNeeded.Name = "txtHopExtractNeeded"
        Me.txtHopExtractNeeded.Size = New System.Drawing.Size(84, 20)
        Me.txtHopExtractNeeded.TabIndex = 3
        Me.txtHopExtractNeeded.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtExtractHoppedAmountWort
        '
        Me.txtExtractHoppedAmountWort.Location = New System.Drawing.Point(161, 51)
        Me.txtExtractHoppedAmountWort.Name = "txtExtractHoppedAmountWort"
        Me.txtExtractHoppedAmountWort.Size = New System.Drawing.Size(84, 20)
        Me.txtExtractHoppedAmountWort.TabIndex = 2
        Me.txtExtractHoppedAmountWort.Text = "40"
        Me.txtExtractHoppedAmountWort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtHopExtractConc
        '
        Me.TxtHopExtractConc.Location = New System.Drawing.Point(36, 51)
        Me.TxtHopExtractConc.Name = "TxtHopExtractConc"
        Me.TxtHopExtractConc.Size = New System.Drawing.Size(84, 20)
        Me.TxtHopExtractConc.TabIndex = 1
        Me.TxtHopExtractConc.Text = "6"
        Me.TxtHopExtractConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox78
        '
        Me.GroupBox78.Location = New System.Drawing.Point(22, 28)
        Me.GroupBox78.Name = "GroupBox78"
        Me.GroupBox78.Size = New System.Drawing.Size(110, 55)
        Me.GroupBox78.TabIndex = 4
        Me.GroupBox78.TabStop = False
        Me.GroupBox78.Text = "Extract Conc. [%]"
        '
        'GroupBox79
        '
        Me.GroupBox79.Location = New System.Drawing.Point(148, 28)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Size = New System.Drawing.Size(110, 55)
        Me.GroupBox79.TabIndex = 5
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "Amount of Wort [l]"
        '
        'GroupBox80
        '
        Me.GroupBox80.Controls.Add(Me.txtExtractIBUsWanted)
        Me.GroupBox80.Location = New System.Drawing.Point(274, 28)
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.Size = New System.Drawing.Size(110, 55)
        Me.GroupBox80.TabIndex = 5
        Me.GroupBox80.TabStop = False
        Me.GroupBox80.Text = "Wanted IBUs"
        '
        'txtExtractIBUsWanted
        '
        Me.txtExtractIBUsWanted.Location = New System.Drawing.Point(14, 23)
        Me.txtExtractIBUsWanted.Name = "txtExtractIBUsWanted"
        Me.txtExtractIBUsWanted.Size = New System.Drawing.Size(84, 20)
        Me.txtExtractIBUsWanted.TabIndex = 3
        Me.txtExtractIBUsWanted.Text = "40"
        Me.txtExtractIBUsWanted.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabSugar
        '
        Me.TabSugar.Controls.Add(Me.GroupBox77)
        Me.TabSugar.Location = New System.Drawing.Point(4, 22)
        Me.TabSugar.Name = "TabSugar"
        Me.TabSugar.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSugar.Size = New System.Drawing.Size(1027, 528)
        Me.TabSugar.TabIndex = 8
        Me.TabSugar.Text = "Sugar"
        Me.TabSugar.UseVisualStyleBackColor = True
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.GroupBox76)
        Me.GroupBox77.Controls.Add(Me.GroupBox75)
        Me.GroupBox77.Controls.Add(Me.GroupBox74)
        Me.GroupBox77.Controls.Add(Me.cmdSugar)
        Me.GroupBox77.Controls.Add(Me.GroupBox73)
        Me.GroupBox77.Controls.Add(Me.GroupBox72)
        Me.GroupBox77.Controls.Add(Me.GroupBox71)
        Me.GroupBox77.Controls.Add(Me.GroupBox68)
        Me.GroupBox77.Controls.Add(Me.GroupBox70)
        Me.GroupBox77.Controls.Add(Me.GroupBox67)
        Me.GroupBox77.Location = New System.Drawing.Point(16, 18)
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.Size = New System.Drawing.Size(607, 167)
        Me.GroupBox77.TabIndex = 9
        Me.GroupBox77.TabStop = False
        Me.GroupBox77.Text = "Calculations of final gravity when drying out a beer with sugar"
        '
        'GroupBox76
        '
        Me.GroupBox76.Controls.Add(Me.lblCollectivOG)
        Me.GroupBox76.Location = New System.Drawing.Point(140, 94)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Size = New System.Drawing.Size(102, 48)
        Me.GroupBox76.TabIndex = 8
        Me.GroupBox76.TabStop = False
        Me.GroupBox76.Text = "Collectiv OG"
        '
        'lblCollectivOG
        '
        Me.lblCollectivOG.Location = New System.Drawing.Point(21, 20)
        Me.lblCollectivOG.Name = "lblCollectivOG"
        Me.lblCollectivOG.Size = New System.Drawing.Size(64, 20)
        Me.lblCollectivOG.TabIndex = 0
        Me.lblCollectivOG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.lblSugarABV)
        Me.GroupBox75.Location = New System.Drawing.Point(484, 92)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Size = New System.Drawing.Size(102, 48)
        Me.GroupBox75.TabIndex = 7
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "Collectiv ABV %"
        '
        'lblSugarABV
        '
        Me.lblSugarABV.Location = New System.Drawing.Point(21, 20)
        Me.lblSugarABV.Name = "lblSugarABV"
        Me.lblSugarABV.Size = New System.Drawing.Size(64, 20)
        Me.lblSugarABV.TabIndex = 0
        Me.lblSugarABV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.lblABVsugar1)
        Me.GroupBox74.Location = New System.Drawing.Point(484, 31)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Size = New System.Drawing.Size(102, 48)
        Me.GroupBox74.TabIndex = 6
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "ABV %"
        '
        'lblABVsugar1
        '
        Me.lblABVsugar1.Location = New System.Drawing.Point(20, 20)
        Me.lblABVsugar1.Name = "lblABVsugar1"
        Me.lblABVsugar1.Size = New System.Drawing.Size(64, 20)
        Me.lblABVsugar1.TabIndex = 0
        Me.lblABVsugar1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSugar
        '
        Me.cmdSugar.Location = New System.Drawing.Point(33, 109)
        Me.cmdSugar.Name = "cmdSugar"
        Me.cmdSugar.Size = New System.Drawing.Size(75, 23)
        Me.cmdSugar.TabIndex = 1
        Me.cmdSugar.Text = "Calculate"
        Me.cmdSugar.UseVisualStyleBackColor = True
        '
        'GroupBox73
        '
        Me.GroupBox73.Controls.Add(Me.lblSugarFG)
        Me.GroupBox73.Location = New System.Drawing.Point(370, 92)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Size = New System.Drawing.Size(102, 48)
        Me.GroupBox73.TabIndex = 6
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "Collectiv FG"
        '
        'lblSugarFG
        '
        Me.lblSugarFG.Location = New System.Drawing.Point(20, 20)
        Me.lblSugarFG.Name = "lblSugarFG"
        Me.lblSugarFG.Size = New System.Drawing.Size(64, 20)
        Me.lblSugarFG.TabIndex = 0
        Me.lblSugarFG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox72
        '
        Me.GroupBox72.Controls.Add(Me.lblFG)
        Me.GroupBox72.Location = New System.Drawing.Point(370, 31)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.Size = New System.Drawing.Size(102, 48)
        Me.GroupBox72.TabIndex = 5
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "FG of Beer"
        '
        'lblFG
        '
        Me.lblFG.Location = New System.Drawing.Point(21, 19)
        Me.lblFG.Name = "lblFG"
        Me.lblFG.Size = New System.Drawing.Size(64, 20)
        Me.lblFG.TabIndex = 0
        Me.lblFG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.txtOG3)
        Me.GroupBox71.Location = New System.Drawing.Point(140, 31)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Size = New System.Drawing.Size(102, 48)
        Me.GroupBox71.TabIndex = 2
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "OG of Wort"
        '
        'txtOG3
        '
        Me.txtOG3.Location = New System.Drawing.Point(19, 20)
        Me.txtOG3.Name = "txtOG3"
        Me.txtOG3.Size = New System.Drawing.Size(64, 20)
        Me.txtOG3.TabIndex = 4
        Me.txtOG3.Text = "1.063"
        Me.txtOG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.TxtWortFermentability)
        Me.GroupBox68.Location = New System.Drawing.Point(256, 31)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(102, 48)
        Me.GroupBox68.TabIndex = 0
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "Fermentability [%]"
        '
        'TxtWortFermentability
        '
        Me.TxtWortFermentability.Location = New System.Drawing.Point(19, 21)
        Me.TxtWortFermentability.Name = "TxtWortFermentability"
        Me.TxtWortFermentability.Size = New System.Drawing.Size(64, 20)
        Me.TxtWortFermentability.TabIndex = 1
        Me.TxtWortFermentability.Text = "80"
        Me.TxtWortFermentability.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.TxtWortAmount)
        Me.GroupBox70.Location = New System.Drawing.Point(24, 32)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Size = New System.Drawing.Size(104, 46)
        Me.GroupBox70.TabIndex = 0
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "Amount of Wort"
        '
        'TxtWortAmount
        '
        Me.TxtWortAmount.Location = New System.Drawing.Point(18, 19)
        Me.TxtWortAmount.Name = "TxtWortAmount"
        Me.TxtWortAmount.Size = New System.Drawing.Size(64, 20)
        Me.TxtWortAmount.TabIndex = 0
        Me.TxtWortAmount.Text = "27"
        Me.TxtWortAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.TxtSugarAdded)
        Me.GroupBox67.Location = New System.Drawing.Point(256, 94)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(102, 46)
        Me.GroupBox67.TabIndex = 3
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "Sugar Added [g]"
        '
        'TxtSugarAdded
        '
        Me.TxtSugarAdded.Location = New System.Drawing.Point(19, 19)
        Me.TxtSugarAdded.Name = "TxtSugarAdded"
        Me.TxtSugarAdded.Size = New System.Drawing.Size(64, 20)
        Me.TxtSugarAdded.TabIndex = 2
        Me.TxtSugarAdded.Text = "400"
        Me.TxtSugarAdded.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabAbout
        '
        Me.TabAbout.Controls.Add(Me.webAbout)
        Me.TabAbout.Location = New System.Drawing.Point(4, 22)
        Me.TabAbout.Name = "TabAbout"
        Me.TabAbout.Size = New System.Drawing.Size(1027, 528)
        Me.TabAbout.TabIndex = 2
        Me.TabAbout.Text = "About"
        Me.TabAbout.UseVisualStyleBackColor = True
        '
        'webAbout
        '
        Me.webAbout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webAbout.Location = New System.Drawing.Point(0, 0)
        Me.webAbout.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webAbout.Name = "webAbout"
        Me.webAbout.Size = New System.Drawing.Size(1027, 528)
        Me.webAbout.TabIndex = 0
        '
        'SetupKettleToolStripMenuItem
        '
        Me.SetupKettleToolStripMenuItem.Name = "SetupKettleToolStripMenuItem"
        Me.SetupKettleToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.SetupKettleToolStripMenuItem.Text = "Setup"
        Me.SetupKettleToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KettleDimensionsToolStripMenuItem
        '
        Me.KettleDimensionsToolStripMenuItem.Name = "KettleDimensionsToolStripMenuItem"
        Me.KettleDimensionsToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.KettleDimensionsToolStripMenuItem.Text = "Kettle dimensions"
        '
        'frmBrewCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1070, 721)
        Me.Controls.Add(Me.TabCollection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmBrewCalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Brew Friend 3.50 - by Raldatix Eltevia 2007-2011"
        CType(Me.trbYeastConcentration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox85.ResumeLayout(False)
        Me.GroupBox85.PerformLayout()
        Me.TabNedstik.ResumeLayout(False)
        Me.TabNedstik.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabWater.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabAtten.ResumeLayout(False)
        Me.TabAtten.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabYeast.ResumeLayout(False)
        Me.TabYeast.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.trbNonYeast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabCollection.ResumeLayout(False)
        Me.TabWaterAjustments.ResumeLayout(False)
        Me.TabWaterAjustments.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        CType(Me.picRA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox69.ResumeLayout(False)
        Me.GroupBox69.PerformLayout()
        CType(Me.picSO4toClRatio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.picSO4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.picCl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.picNa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.picMg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.picCa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.GroupBox64.ResumeLayout(False)
        CType(Me.picEBC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.picEBCaverage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.picEBChigh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.picEBClow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox65.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox60.PerformLayout()
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.GroupBox63.ResumeLayout(False)
        Me.GroupBox63.PerformLayout()
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox66.PerformLayout()
        Me.TabHopExtract.ResumeLayout(False)
        Me.GroupBox82.ResumeLayout(False)
        Me.GroupBox82.PerformLayout()
        Me.GroupBox81.ResumeLayout(False)
        Me.GroupBox81.PerformLayout()
        Me.GroupBox80.ResumeLayout(False)
        Me.GroupBox80.PerformLayout()
        Me.TabSugar.ResumeLayout(False)
        Me.GroupBox77.ResumeLayout(False)
        Me.GroupBox76.ResumeLayout(False)
        Me.GroupBox75.ResumeLayout(False)
        Me.GroupBox74.ResumeLayout(False)
        Me.GroupBox73.ResumeLayout(False)
        Me.GroupBox72.ResumeLayout(False)
        Me.GroupBox71.ResumeLayout(False)
        Me.GroupBox71.PerformLayout()
        Me.GroupBox68.ResumeLayout(False)
        Me.GroupBox68.PerformLayout()
        Me.GroupBox70.ResumeLayout(False)
        Me.GroupBox70.PerformLayout()
        Me.GroupBox67.ResumeLayout(False)
        Me.GroupBox67.PerformLayout()
        Me.TabAbout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
