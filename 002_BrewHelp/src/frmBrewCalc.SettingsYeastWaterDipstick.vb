' Saves the form's brewing inputs between sessions and drives several calculator tabs: yeast
' pitching, attenuation and ABV, water volumes, kettle volume from a dipstick reading, final
' gravity, and water adjustments. On close, each input is written as a tab-separated name/value
' line. On load, the values are read back by row position, and a colour lookup table is loaded
' into a form-level array. Most calculations convert text boxes into shared form-level fields such
' as OG, OG2, FG, BeerFactor and Viability, call routines that set result fields, then round those
' results into output boxes. The dipstick and final-gravity steps form a chain: Nedstik fills the
' heat-corrected volume box that FinalGravity reads.
Imports System.Math
Imports System.IO
Imports System.Net.Mail
Imports ArrayHandler

Partial Public Class frmBrewCalc
    Inherits System.Windows.Forms.Form

#Region "Main form"
    Private Sub frmBrewCalc_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim ini As String = "Brewfriend.ini"
        Dim IniFile As FileStream
        ' FileMode.Create truncates any existing file, so the settings are rewritten in full on
        ' every close.
        IniFile = New FileStream(IniFilePath & "\" & ini, FileMode.Create, FileAccess.Write, FileShare.Write)

        Dim IniWriter As New StreamWriter(IniFile)
        ' The order of these 42 lines is the file format, because frmBrewCalc_Load assigns values
        ' by row index and ignores the name column. A new setting must go at the same position in
        ' both methods, or every later field will shift.
        IniWriter.WriteLine("Batch" & vbTab & txtBatch.Text)
        IniWriter.WriteLine("PitchingRate" & vbTab & cbPitchingRate.Text)
        IniWriter.WriteLine("OG" & vbTab & txtOG.Text)
        IniWriter.WriteLine("OG2" & vbTab & txtOG2.Text)
        IniWriter.WriteLine("FG" & vbTab & txtFG.Text)
        IniWriter.WriteLine("FinalVol" & vbTab & txtFinalVol.Text)
        IniWriter.WriteLine("EvapLoss" & vbTab & txtEvapLoss.Text)
        IniWriter.WriteLine("MashTime" & vbTab & txtMashTime.Text)
        IniWriter.WriteLine("Water2GrainRatio" & vbTab & txtWater2GrainRatio.Text)
        IniWriter.WriteLine("EvapBoil" & vbTab & txtEvapBoil.Text)
        IniWriter.WriteLine("LossTrub" & vbTab & txtLossTrub.Text)
        IniWriter.WriteLine("IBU" & vbTab & txtIBU.Text)
        IniWriter.WriteLine("BUGU" & vbTab & txtBUGU.Text)
        IniWriter.WriteLine("Nedstik" & vbTab & txtNedstik.Text)
        IniWriter.WriteLine("YeastStarter" & vbTab & txtYeastStarter.Text)
        IniWriter.WriteLine("BoilGravity" & vbTab & txtBoilGravity.Text)
        IniWriter.WriteLine("RemainingBoilTime" & vbTab & txtRemainingBoilTime.Text)
        IniWriter.WriteLine("GrainWeight" & vbTab & txtGrainWeight.Text)
        IniWriter.WriteLine("LossGrain" & vbTab & txtLossGrain.Text)
        IniWriter.WriteLine("BoilTime" & vbTab & txtBoilTime.Text)
        IniWriter.WriteLine("BaseWaterCa" & vbTab & txtCa.Text)
        IniWriter.WriteLine("BaseWaterMg" & vbTab & txtMg.Text)
        IniWriter.WriteLine("BaseWaterHCO3" & vbTab & txtHCO3.Text)
        IniWriter.WriteLine("BaseWaterCl" & vbTab & txtCl.Text)
        IniWriter.WriteLine("BaseWaterNa" & vbTab & txtNa.Text)
        IniWriter.WriteLine("BaseWaterSO4" & vbTab & txtSO4.Text)
        IniWriter.WriteLine("AddGypsum" & vbTab & txtAddGypsum.Text)
        IniWriter.WriteLine("AddCaCl" & vbTab & txtAddCaCl.Text)
        IniWriter.WriteLine("AddEpsom" & vbTab & txtAddEpsum.Text)
        IniWriter.WriteLine("AddChalk" & vbTab & txtAddChalk.Text)
        IniWriter.WriteLine("AddBakingSoda" & vbTab & txtAddBakingSoda.Text)
        IniWriter.WriteLine("AddTableSalt" & vbTab & txtAddTableSalt.Text)
        IniWriter.WriteLine("Addlaktol" & vbTab & txtAddLaktol.Text)
        IniWriter.WriteLine("BaseWaterPH" & vbTab & txtBaseWaterpH.Text)
        IniWriter.WriteLine("SpargepH" & vbTab & txtSpargepH.Text)
        IniWriter.WriteLine("SugarWortAmout" & vbTab & TxtWortAmount.Text)
        IniWriter.WriteLine("SugarOG" & vbTab & txtOG3.Text)
        IniWriter.WriteLine("SugarWortFermentability" & vbTab & TxtWortFermentability.Text)
        IniWriter.WriteLine("SugarAdded" & vbTab & TxtSugarAdded.Text)
        IniWriter.WriteLine("HopExtractConc" & vbTab & TxtHopExtractConc.Text)
        IniWriter.WriteLine("HopExtract2Wort" & vbTab & txtExtractHoppedAmountWort.Text)
        IniWriter.WriteLine("WantedHopExtractIBUs" & vbTab & txtExtractIBUsWanted.Text)

        ' Closing the writer flushes the buffered text and closes the underlying FileStream.
        IniWriter.Close()
    End Sub

    Private Sub frmBrewCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' f is a form-level reference to this instance; TabWaterNeeded_Enter reads txtLossTrub
        ' through it.
        f = Me
        lblDryViability.Text = "" : lblLiquidViability.Text = "" : lblSlurryViability.Text = ""
        cbBeerType.Text = "Ale"
        txtNonYeast.Text = trbNonYeast.Value.ToString
        ' Shows the trackbar value scaled by ten, e.g. 25 → 2.5. This only fills the text box; the
        ' YeastConcentration field is set only by the Scroll handler.
        txtYeastConcentration.Text = (trbYeastConcentration.Value / 10).ToString
        dtpPackingDate.Value = Today
        Dim IniArray As New ArrayHandler.ArrayLoader
        Dim i As Integer
        Dim IniValues(0, 1) As String
        With IniArray
            .LoadWithoutDialogbox = True
            ' The loader reads from IniFile, while FormClosing writes to IniFilePath plus
            ' "\Brewfriend.ini".
            .FileName = IniFile
            .Load2dArray()
            IniValues = IniArray.the2dArray
        End With
        ' Rows are taken in the order FormClosing writes them, so the loaded array needs at least
        ' 42 rows (indexes 0 to 41). Assigning Text raises each box's TextChanged handler when the
        ' value changes, so recalculations such as txtFG_TextChanged, txtOG2_TextChanged and
        ' txtIBU_TextChanged run during loading, in this order.
        i = 0
        txtBatch.Text = IniValues(i, 1) : i += 1
        cbPitchingRate.Text = IniValues(i, 1) : i += 1
        txtOG.Text = IniValues(i, 1) : i += 1
        txtOG2.Text = IniValues(i, 1) : i += 1
        txtFG.Text = IniValues(i, 1) : i += 1
        txtFinalVol.Text = IniValues(i, 1) : i += 1
        txtEvapLoss.Text = IniValues(i, 1) : i += 1
        txtMashTime.Text = IniValues(i, 1) : i += 1
        txtWater2GrainRatio.Text = IniValues(i, 1) : i += 1
        txtEvapBoil.Text = IniValues(i, 1) : i += 1
        txtLossTrub.Text = IniValues(i, 1) : i += 1
        txtIBU.Text = IniValues(i, 1) : i += 1
        txtBUGU.Text = IniValues(i, 1) : i += 1
        txtNedstik.Text = IniValues(i, 1) : i += 1
        txtYeastStarter.Text = IniValues(i, 1) : i += 1
        txtBoilGravity.Text = IniValues(i, 1) : i += 1
        txtRemainingBoilTime.Text = IniValues(i, 1) : i += 1
        txtGrainWeight.Text = IniValues(i, 1) : i += 1
        txtLossGrain.Text = IniValues(i, 1) : i += 1
        txtBoilTime.Text = IniValues(i, 1) : i += 1
        txtCa.Text = IniValues(i, 1) : i += 1
        txtMg.Text = IniValues(i, 1) : i += 1
        txtHCO3.Text = IniValues(i, 1) : i += 1
        txtCl.Text = IniValues(i, 1) : i += 1
        txtNa.Text = IniValues(i, 1) : i += 1
        txtSO4.Text = IniValues(i, 1) : i += 1
        txtAddGypsum.Text = IniValues(i, 1) : i += 1
        txtAddCaCl.Text = IniValues(i, 1) : i += 1
        txtAddEpsum.Text = IniValues(i, 1) : i += 1
        txtAddChalk.Text = IniValues(i, 1) : i += 1
        txtAddBakingSoda.Text = IniValues(i, 1) : i += 1
        txtAddTableSalt.Text = IniValues(i, 1) : i += 1
        txtAddLaktol.Text = IniValues(i, 1) : i += 1
        txtBaseWaterpH.Text = IniValues(i, 1) : i += 1
        txtSpargepH.Text = IniValues(i, 1) : i += 1
        TxtWortAmount.Text = IniValues(i, 1) : i += 1
        txtOG3.Text = IniValues(i, 1) : i += 1
        TxtWortFermentability.Text = IniValues(i, 1) : i += 1
        TxtSugarAdded.Text = IniValues(i, 1) : i += 1
        TxtHopExtractConc.Text = IniValues(i, 1) : i += 1
        txtExtractHoppedAmountWort.Text = IniValues(i, 1) : i += 1
        txtExtractIBUsWanted.Text = IniValues(i, 1) : i += 1

        Dim EBCArray As New ArrayHandler.ArrayLoader
        With EBCArray
            .LoadWithoutDialogbox = True
            .FileName = EBCcalculatorPath
            .Load4dArray()
            ' The loaded table is kept in the form-level MyEBCarray.
            MyEBCarray = .the4dArray
        End With
        ' Sizes the form's client area to match the tab control, as each tab's Enter handler also
        ' does after resizing the control.
        Me.ClientSize = TabCollection.ClientSize
    End Sub
#End Region

    Private Sub btCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCalculate.Click
        Yeast()
    End Sub

    Private Sub Yeast()
        ' BeerFactor is picked by beer type and then scaled by pitching rate. For example,
        ' Lager/High gives 1,500,000 × 4/3 = 2,000,000, and Ale/Low gives 750,000 × 2/3 = 500,000.
        ' If the type text matches none of the three, BeerFactor keeps its previous value.
        If cbBeerType.Text = "Ale" Then BeerFactor = 750000.0!
        If cbBeerType.Text = "Lager" Then BeerFactor = 1500000.0!
        If cbBeerType.Text = "Hybrid" Then BeerFactor = 1000000.0!
        If cbPitchingRate.Text = "Low" Then BeerFactor = BeerFactor * (2 / 3)
        If cbPitchingRate.Text = "Normal" Then BeerFactor = BeerFactor * 1
        If cbPitchingRate.Text = "High" Then BeerFactor = BeerFactor * (4 / 3)

        ' Empty boxes are set to "0" so that the string-to-number conversions below do not fail.
        If txtBatch.Text = "" Then txtBatch.Text = "0"
        Batch = txtBatch.Text
        If txtOG.Text = "" Then txtOG.Text = "0"
        Dim Temp As String
        Temp = txtOG.Text
        ' Removing the decimal point turns "1.050" into "1050"; this assumes the gravity is typed
        ' with three decimals.
        OG = Temp.Replace(".", "")
        YeastCellsNeeded()
        ' The count read from NumberOfCells after YeastCellsNeeded is shown in billions, e.g.
        ' 2.5e11 → 250.
        txtCells.Text = Round(NumberOfCells / 1000000000, 2).ToString

        If chkDate.Checked = False Then
            ' A typed viability percentage is used for all yeast forms, e.g. 85 → 0.85. With
            ' 2.5e11 cells this gives 2.5e11 / 1e11 / 0.85 = 2.94 → 2.9 in txtWhiteLabs and 2.5e11
            ' / 2e10 / 0.85 = 14.7 in txtDryYeast. CSng throws on empty or non-numeric text.
            Viability = CSng(txtViability.Text) / 100
            txtWhiteLabs.Text = Round(NumberOfCells / 100000000000 / Viability, 1).ToString
            txtDryYeast.Text = Round(NumberOfCells / 20000000000 / Viability, 1).ToString
            Slurry()
            txtSlurry.Text = Round(MlSlurry, 0).ToString
        Else
            ' With the date box checked, the liquid and dry results use separate viabilities taken
            ' from the packing date instead of the typed value.
            Viability_from_Packing_Date()
            txtWhiteLabs.Text = Round(NumberOfCells / 100000000000 / LiquidYeastViability, 1).ToString
            txtDryYeast.Text = Round(NumberOfCells / 20000000000 / DryYeastViability, 1).ToString
            Slurry()
            txtSlurry.Text = Round(MlSlurry, 0).ToString
        End If
    End Sub
    Private Sub txtFG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFG.TextChanged
        Dim tempFG As String
        tempFG = txtFG.Text
        ' An empty box falls back to 1.012. Removing the dot and subtracting 1000 leaves gravity
        ' points, e.g. "1.012" → 12, which is the form CalcAttenuationAndABV receives in FG.
        If tempFG = "" Then tempFG = "1.012"
        FG = tempFG.Replace(".", "")
        FG = FG - 1000
        CalcAttenuationAndABV()
        ' ABV, Attenuation and BUGU are read from form-level fields after CalcAttenuationAndABV
        ' returns.
        txtABV.Text = Round(ABV, 1).ToString
        txtAttenuation.Text = Round(Attenuation, 1).ToString
        txtBUGU.Text = Round(BUGU, 2).ToString
    End Sub

    Private Sub txtOG2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOG2.TextChanged
        Dim itemp As String
        itemp = txtOG2.Text
        ' Same conversion as for FG, with 1.050 as the default, e.g. "1.050" → 50 points in OG2.
        If itemp = "" Then itemp = "1.050"
        OG2 = itemp.Replace(".", "")
        OG2 = OG2 - 1000
        CalcAttenuationAndABV()
        txtABV.Text = Round(ABV, 1).ToString
        txtAttenuation.Text = Round(Attenuation, 1).ToString
        txtBUGU.Text = Round(BUGU, 2).ToString
    End Sub

    Private Sub TabYeast_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabYeast.Enter
        TabCollection.Width = 429
        TabCollection.Height = 473
        Me.ClientSize = TabCollection.ClientSize
        ' Only redisplays the last computed values; nothing is recalculated on entering this tab.
        txtABV.Text = Round(ABV, 1).ToString
        txtAttenuation.Text = Round(Attenuation, 1).ToString
    End Sub

    Private Sub TabAttenuation_ABV_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabAtten.Enter
        TabCollection.Width = 282
        TabCollection.Height = 500
        Me.ClientSize = TabCollection.ClientSize
        ' Recalculates on entry so the attenuation tab reflects the current OG2, FG and IBU
        ' fields.
        CalcAttenuationAndABV()
    End Sub

    Private Sub trbYeastConcentration_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbYeastConcentration.Scroll
        YeastConcentration = trbYeastConcentration.Value / 10.0F
        txtYeastConcentration.Text = Round(YeastConcentration, 1).ToString
    End Sub

    Private Sub trbNonYeast_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbNonYeast.Scroll
        NonYeast = trbNonYeast.Value
        txtNonYeast.Text = NonYeast.ToString
    End Sub

    Private Sub chkDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDate.CheckedChanged
        ' Checking the box switches viability input from the typed percentage to the packing date.
        ' Unchecking it also blanks the three viability labels that the date-based path fills.
        If chkDate.Checked = True Then dtpPackingDate.Enabled = True : txtViability.Enabled = False
        If chkDate.Checked = False Then dtpPackingDate.Enabled = False : txtViability.Enabled = True : lblDryViability.Text = "" : lblLiquidViability.Text = "" : lblSlurryViability.Text = ""

    End Sub

    Private Sub TabAbout_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabAbout.Enter
        TabCollection.Width = 397
        TabCollection.Height = 436
        Me.ClientSize = TabCollection.ClientSize
        ' Loads the page at AboutPath into the embedded browser each time the tab is entered.
        webAbout.Navigate(AboutPath)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WaterNeeded()
    End Sub

    Private Sub TabWaterNeeded_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabWater.Enter
        TabCollection.Width = 352
        TabCollection.Height = 660
        Me.ClientSize = TabCollection.ClientSize
        WaterNeeded()
        txtSpargeWater.Text = Round(SpargeWater, 1).ToString
        txtBoilVolume.Text = Round(BoilVolume, 1).ToString
        txtMashWater.Text = Round(MashWater, 1).ToString
        ' Evaporated water is mash evaporation plus boil evaporation. Lost water is Tab_Masken
        ' plus the trub loss typed by the user. CSng throws if txtLossTrub is empty.
        txtEvaporatedWater.Text = Round(Fordamning_Masken + Fordampning_kogning, 1).ToString
        txtLostWater.Text = Round(Tab_Masken + CSng(f.txtLossTrub.Text), 1).ToString

    End Sub

    Private Sub txtIBU_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIBU.TextChanged
        Dim itemp As String
        ' OG2 is re-read from its box here so the BU:GU ratio uses the current gravity even when
        ' only IBU changed.
        itemp = txtOG2.Text
        If itemp = "" Then itemp = "1.050"
        OG2 = itemp.Replace(".", "")
        OG2 = OG2 - 1000
        ' An empty IBU box gives a small non-zero IBU rather than 0.
        If txtIBU.Text = "" Then IBU = 0.00001 Else IBU = txtIBU.Text
        CalcAttenuationAndABV()
        txtABV.Text = Round(ABV, 1).ToString
        txtAttenuation.Text = Round(Attenuation, 1).ToString
        txtBUGU.Text = Round(BUGU, 2).ToString
    End Sub

    Private Sub txtNedstik_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNedstik.TextChanged
        ' Volume needs only the dipstick reading. The gravity step also needs the boil evaporation
        ' rate, so it is skipped until that box has text.
        If (txtNedstik.Text = "") Then Exit Sub
        Nedstik()
        If (txtEvapBoil.Text = "") Then Exit Sub
        FinalGravity()
    End Sub

    Private Sub Nedstik()
        'Reading Data
        'kettle data from KettlePath 
        Dim brewkettlefile As StreamReader
        ' The kettle file is re-read on every call, so changes saved from the Notepad menu item
        ' take effect on the next recalculation.
        brewkettlefile = New StreamReader(KettlePath)
        ' The array holds only rows 0 and 1, so lines without a tab are skipped and reading stops
        ' after the second row.
        Dim tempArray(1, 1) As String
        Dim arraycounter As Integer = 0
        Do Until brewkettlefile.EndOfStream Or arraycounter > 1
            Dim tempstring As String
            tempstring = brewkettlefile.ReadLine
            Dim tempArray2() As String
            tempArray2 = Split(tempstring, vbTab)
            ' The value used is the text after the first tab on each line. Row 0 is taken as the
            ' diameter and row 1 as the height.
            If UBound(tempArray2) < 1 Then Continue Do
            tempArray(arraycounter, 1) = tempArray2(1)
            arraycounter = arraycounter + 1
        Loop
        brewkettlefile.Close()
        'Read Data from kettlefile
        Dim kettleDiameter As Double
        Dim kettleheigth As Double
        kettleDiameter = tempArray(0, 1)
        kettleheigth = tempArray(1, 1)
        'Calculation
        Dim kettleheigth_korrigeret As Double
        Dim rumfangLiter As Double
        'Korrigering for blasepauser, koldt vand osv. Side 85 SEBC analysemetoder. 1997
        kettleheigth_korrigeret = kettleheigth - (txtNedstik.Text / 100)
        ' Cylinder volume π·(d/2)²·h. Example: diameter 0.4 and height 0.5 with a reading of 10
        ' give a corrected height of 0.4, so π·0.04·0.4 = 0.050265.
        rumfangLiter = PI * (kettleDiameter / 2) ^ 2 * kettleheigth_korrigeret

        ' Multiplying by 1000 gives 50.3 for the example above; the 0.96 factor below gives 48.3.
        txtLiterUkorrigeret.Text = Round(rumfangLiter * 1000, 1).ToString
        'Temperaturkorrigering på cirka 4% skal ske p.gr.a. koldt vand i slangerne, blasepauser osv. Se Manual 3rd edition side 91
        txtLiterVarmeKorrigeret.Text = Round(rumfangLiter * 0.96 * 1000, 1).ToString
    End Sub

    Private Sub TabNedstik_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabNedstik.Enter
        TabCollection.Width = 519
        TabCollection.Height = 310
        Me.ClientSize = TabCollection.ClientSize
        ' Reruns the dipstick handler so the volumes and final gravity are refreshed whenever the
        ' tab is shown.
        txtNedstik_TextChanged(sender, e)

    End Sub

    Private Sub FinalGravity()
        'Data
        'Boilgravity from txtBoilGravity
        Dim tempPloE As String
        tempPloE = txtBoilGravity.Text
        ' "1.045" becomes "1045"; 1000 is subtracted below to get gravity points.
        tempPloE = tempPloE.Replace(".", "")
        'EvaporationBoil from txtEvapBoil.Text 
        'RemainingBoilTime from txtRemainingBoilTime.Text
        'Calculation
        Dim EvapWaterLiter As Single
        Dim FinalPloE As Single
        Dim FinalPloE_String As String
        ' The evaporation rate is per hour and the remaining time is in minutes, e.g. 4 / 60 × 30
        ' = 2 litres still to boil off.
        EvapWaterLiter = CSng(txtEvapBoil.Text) / 60 * CSng(txtRemainingBoilTime.Text)
        Dim koldeVand_Liter As Single
        'Korrekt udregning - Skal også korrigeres for varme, da sammentrykning sker ifølge temperatur-formel.
        'OBS! Formlen skal kun korrigeres, hvis målingen er taget ved varm spindel, og ikke korrigeret.
        'Spindel Kalibreret ved 20 grader celsius (Måleglas = +-2% kun ved varmt vand - Viskositet har stor betydning)
        'OBS! Kolde vand - der kan være noget luft i vandet fra filteret - Giver fejl!!!!
        koldeVand_Liter = CSng(txtLiterVarmeKorrigeret.Text) - EvapWaterLiter + CSng(txtYeastStarter.Text)

        ' Sugar is conserved, so the gravity points scale by the volume ratio: 48.3 / 47.3 × 45 =
        ' 45.95.
        FinalPloE = CSng(txtLiterVarmeKorrigeret.Text) / koldeVand_Liter * (CSng(tempPloE) - 1000)
        ' Math.Round rounds midpoints to even, so 45.95 → 46 and the stored value is 1046.
        FinalPloE = CSng(Round(FinalPloE, 0)) + 1000


        ' Inserting a dot after the first digit turns 1046 into "1.046"; this relies on the result
        ' having four digits.
        FinalPloE_String = CStr(FinalPloE).Insert(1, ".")
        txtFinalGravity.Text = FinalPloE_String
        txtCalcFinalVol.Text = Round(koldeVand_Liter, 1).ToString

    End Sub

    Private Sub txtBoilGravity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBoilGravity.TextChanged
        ' Waits until at least four characters have been typed. Also exits until the
        ' heat-corrected volume box has been filled by Nedstik.
        If (txtBoilGravity.TextLength < 4) Then Exit Sub
        If (txtRemainingBoilTime.Text = "") Then Exit Sub
        If (txtLiterVarmeKorrigeret.Text = "") Then Exit Sub
        FinalGravity()

    End Sub

    Private Sub txtRemainingBoilTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRemainingBoilTime.TextChanged
        If (txtRemainingBoilTime.Text = "") Then Exit Sub
        If (txtLiterVarmeKorrigeret.Text = "") Then Exit Sub
        FinalGravity()

    End Sub

    Private Sub cmdHelp_Click(ByVal sender As Object, ByVal e As EventArgs)
        TabCollection.Width = 366
        TabCollection.Height = 360
        Me.ClientSize = TabCollection.ClientSize
    End Sub

    Private Sub SetupKettleDimensionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupKettleDimensionToolStripMenuItem.Click
        ' Opens the kettle dimension file in Notepad for hand editing.
        System.Diagnostics.Process.Start("notepad.exe", KettlePath)
    End Sub

    Private Sub TabWaterAjustments_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabWaterAjustments.Enter
        TabCollection.Width = 1035
        TabCollection.Height = 580
        Me.ClientSize = TabCollection.ClientSize
        ' WaterNeeded runs first so that MashWater and SpargeWater reflect the current inputs
        ' before they are shown. The water adjustment, beer salt concentration and EBC colour
        ' routines then run in that order.
        WaterNeeded()
        txtMashWaterAmount.Text = Round(MashWater, 1).ToString
        txtSpargeWaterVolume.Text = Round(SpargeWater, 1).ToString
        Adjust_water()
        SaltConcentration_in_Beer()
        Calculate_EBC_Color()

    End Sub
End Class
