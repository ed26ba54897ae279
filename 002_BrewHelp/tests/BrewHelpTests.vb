Imports System.IO
Imports Brew_Help

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test opens the main window as the program does, so Load reads Brewfriend.ini and the EBC
''' table beside the assemblies, and closes it at the end, which rewrites the ini. The ini is put
''' back afterwards so every test starts from the shipped values.
''' </summary>
Public Class BrewHelpTests
    Implements IDisposable

    ''' <summary>
    ''' The same Brewfriend.ini that the form's Load reads and its FormClosing rewrites, so every
    ''' test shares one file on disk.
    ''' </summary>
    Private ReadOnly iniPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Brewfriend.ini")
    ''' <summary>
    ''' Field initializers run in order, so the ini text is captured before the form exists and
    ''' before any Close can overwrite it.
    ''' </summary>
    Private ReadOnly shippedIni As String = File.ReadAllText(iniPath)
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets a fresh form and a fresh
    ''' snapshot of the ini.
    ''' </summary>
    Private ReadOnly form As New frmBrewCalc

    Public Sub New()
        ' Show raises Load, which fills the boxes by row position from the ini and loads the EBC
        ' table, so every test starts from the shipped values.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing a shown non-modal form also disposes it, so the IsDisposed check skips a second
        ' Close in a test that already closed the form. Closing rewrites the ini from the boxes,
        ' and the next line then restores the snapshot.
        If Not form.IsDisposed Then form.Close()
        File.WriteAllText(iniPath, shippedIni)
    End Sub

    ''' <summary>
    ''' Matches the first cell as an exact string, so "30.0" and "30" are different keys. An unknown
    ''' key throws instead of returning a default colour that could match by chance.
    ''' </summary>
    Private Shared Function TableColor(density As String) As Color
        For Each row In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EBCcalculator.txt"))
            Dim cells = row.Split(ControlChars.Tab)
            If cells(0) = density Then Return Color.FromArgb(CInt(cells(1)), CInt(cells(2)), CInt(cells(3)))
        Next
        Throw New ArgumentException(density)
    End Function

    ''' <summary>
    ''' Setting Value does not raise the Scroll event, so the protected OnScroll is invoked through
    ''' reflection to run the form's Scroll handlers.
    ''' </summary>
    Private Shared Sub Scroll(slider As TrackBar, value As Integer)
        slider.Value = value
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(slider, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The top-left pixel of each resource image is compared against IconColor to tell which image
    ''' a PictureBox is showing.
    ''' </summary>
    Private Shared ReadOnly Info As Color = Global.Brew_Help.My.Resources.Resources.info.GetPixel(0, 0)
    Private Shared ReadOnly Warning As Color = Global.Brew_Help.My.Resources.Resources.warning.GetPixel(0, 0)

    Private Shared Function IconColor(icon As PictureBox) As Color
        Return CType(icon.Image, Bitmap).GetPixel(0, 0)
    End Function

    ''' <summary>
    ''' An argument may be an empty string to test how the calculation handles a blank box.
    ''' </summary>
    Private Sub SetSalts(gypsum As String, caCl As String, epsom As String, chalk As String, bakingSoda As String, tableSalt As String, lactic As String)
        form.txtAddGypsum.Text = gypsum : form.txtAddCaCl.Text = caCl : form.txtAddEpsum.Text = epsom
        form.txtAddChalk.Text = chalk : form.txtAddBakingSoda.Text = bakingSoda
        form.txtAddTableSalt.Text = tableSalt : form.txtAddLaktol.Text = lactic
    End Sub

    <Fact>
    Public Sub StartShowsTheIniValuesAndClosingWritesTheBoxesBack()
        Dim rows = shippedIni.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Rows 0, 20 and 41 are the first row, BaseWaterCa and the last row in the write order.
        ' They show that Load maps each row to its box by index.
        Assert.Equal(rows(0).Split(ControlChars.Tab)(1), form.txtBatch.Text)
        Assert.Equal(rows(20).Split(ControlChars.Tab)(1), form.txtCa.Text)
        Assert.Equal(rows(41).Split(ControlChars.Tab)(1), form.txtExtractIBUsWanted.Text)

        form.txtBatch.Text = "23"
        form.TxtSugarAdded.Text = "750"
        ' Close runs FormClosing, which writes one line per WriteLine, so 42 lines are expected.
        form.Close()

        Dim written = File.ReadAllLines(iniPath)
        Assert.Equal(42, written.Length)
        Assert.Equal("Batch" & vbTab & "23", written(0))
        ' SugarAdded is the 39th WriteLine, so it sits at index 38.
        Assert.Equal("SugarAdded" & vbTab & "750", written(38))
        ' An untouched box round-trips the shipped line unchanged.
        Assert.Equal(rows(41), written(41))
    End Sub

    <Fact>
    Public Sub YeastCalculateFromManualViabilityAndSliders()
        form.cbBeerType.Text = "Ale"
        form.cbPitchingRate.Text = "Normal"
        form.txtBatch.Text = "20"
        form.txtOG.Text = "1.050"
        form.txtViability.Text = "90"
        Scroll(form.trbNonYeast, 20)
        ' The slider holds tenths, so 30 becomes 3.0, and Round(3.0, 1).ToString prints "3".
        Scroll(form.trbYeastConcentration, 30)
        Assert.Equal("20", form.txtNonYeast.Text)
        Assert.Equal("3", form.txtYeastConcentration.Text)

        form.btCalculate.PerformClick()

        Assert.Equal("180", form.txtCells.Text)
        ' With 180 billion cells at 0.9 viability, 180e9 / 1e11 / 0.9 = 2.0, which prints as "2".
        ' Dry yeast gives 180e9 / 2e10 / 0.9 = 10.
        Assert.Equal("2", form.txtWhiteLabs.Text)
        Assert.Equal("10", form.txtDryYeast.Text)
        Assert.Equal("83", form.txtSlurry.Text)
    End Sub

    <Fact>
    Public Sub YeastViabilityFromPackingDateAndItsFloors()
        form.cbBeerType.Text = "Ale"
        form.cbPitchingRate.Text = "Normal"
        form.txtBatch.Text = "20"
        form.txtOG.Text = "1.050"
        form.chkDate.Checked = True
        ' Checking the box runs chkDate_CheckedChanged, which disables the manual viability box
        ' and enables the date picker.
        Assert.False(form.txtViability.Enabled)
        form.dtpPackingDate.Value = Today.AddDays(-30)

        form.btCalculate.PerformClick()

        Assert.Equal("46 %viability", form.lblSlurryViability.Text)
        Assert.Equal("75 %viability", form.lblLiquidViability.Text)
        Assert.Equal("88 %viability", form.lblDryViability.Text)
        ' The liquid count uses the liquid viability of 0.75, so 180 / 100 / 0.75 = 2.4. Dry yeast
        ' gives 180 / 20 / 0.88 = 10.23, which rounds to 10.2.
        Assert.Equal("2.4", form.txtWhiteLabs.Text)
        Assert.Equal("10.2", form.txtDryYeast.Text)
        Assert.Equal("191", form.txtSlurry.Text)

        form.dtpPackingDate.Value = Today.AddDays(-1200)
        form.btCalculate.PerformClick()
        Assert.Equal("10 %viability", form.lblSlurryViability.Text)
        Assert.Equal("10 %viability", form.lblLiquidViability.Text)
        Assert.Equal("30 %viability", form.lblDryViability.Text)

        ' Unchecking runs the other branch of the handler, which re-enables the manual box and
        ' clears the three labels.
        form.chkDate.Checked = False
        Assert.True(form.txtViability.Enabled)
        Assert.Equal("", form.lblDryViability.Text)
    End Sub

    <Fact>
    Public Sub YeastBeerTypeAndPitchingRateScaleTheCells()
        form.txtBatch.Text = "20"
        form.txtOG.Text = "1.050"
        form.cbBeerType.Text = "Lager"
        form.cbPitchingRate.Text = "High"
        form.btCalculate.PerformClick()
        ' Lager at 1,500,000 times 4/3 gives 2,000,000, which is 8/3 of the Ale Normal rate of
        ' 750,000. So 180 × 8/3 = 480.
        Assert.Equal("480", form.txtCells.Text)

        form.cbBeerType.Text = "Hybrid"
        form.cbPitchingRate.Text = "Low"
        form.btCalculate.PerformClick()
        ' Hybrid at 1,000,000 times 2/3 is 8/9 of Ale Normal, so 180 × 8/9 = 160.
        Assert.Equal("160", form.txtCells.Text)
    End Sub

    <Fact>
    Public Sub AttenuationTabFollowsOgFgAndIbu()
        ' Selecting the tab runs its Enter handler, which resizes the form and recalculates.
        form.TabCollection.SelectedTab = form.TabAtten
        form.txtOG2.Text = "1.060"
        form.txtFG.Text = "1.010"
        form.txtIBU.Text = "40"

        Assert.Equal("6.5", form.txtABV.Text)
        ' OG2 and FG become 60 and 10 gravity points. Attenuation is 50/60 = 83.3, and BU:GU is
        ' 40/60, which rounds to 0.67.
        Assert.Equal("83.3", form.txtAttenuation.Text)
        Assert.Equal("0.67", form.txtBUGU.Text)

        ' An empty FG box counts as 1.012 and stays empty.
        form.txtFG.Text = ""
        Assert.Equal("6.3", form.txtABV.Text)
        Assert.Equal("", form.txtFG.Text)

        ' An empty OG box counts as 1.050 for the IBU box too.
        form.txtOG2.Text = ""
        ' txtIBU_TextChanged re-reads the empty OG box as 1.050, which is 50 points, so 30/50 =
        ' 0.6.
        form.txtIBU.Text = "30"
        Assert.Equal("0.6", form.txtBUGU.Text)
    End Sub

    <Fact>
    Public Sub WaterNeededVolumes()
        form.TabCollection.SelectedTab = form.TabWater
        form.txtGrainWeight.Text = "5" : form.txtLossGrain.Text = "1" : form.txtWater2GrainRatio.Text = "3"
        form.txtEvapLoss.Text = "1" : form.txtMashTime.Text = "60"
        form.txtEvapBoil.Text = "4" : form.txtBoilTime.Text = "60"
        form.txtFinalVol.Text = "20" : form.txtLossTrub.Text = "1" : form.txtYeastStarter.Text = "0"

        form.Button1.PerformClick()

        Assert.Equal("15", form.txtMashWater.Text)
        Assert.Equal("16", form.txtSpargeWater.Text)
        Assert.Equal("25", form.txtBoilVolume.Text)
        Assert.Equal("5", form.txtEvaporatedWater.Text)
        ' txtLostWater is Tab_Masken plus the trub loss of 1, so the grain loss comes to 5.
        Assert.Equal("6", form.txtLostWater.Text)
    End Sub

    <Fact>
    Public Sub WaterAdjustmentCalculate()
        form.TabCollection.SelectedTab = form.TabWaterAjustments
        ' These come from WaterNeeded on tab entry, using the restored ini values, before any box
        ' is set by the test.
        Assert.Equal("15", form.txtMashWaterAmount.Text)
        Assert.Equal("16", form.txtSpargeWaterVolume.Text)
        SetSalts("0", "", "0", "0", "0", "0", "0")

        form.cmdCalculate.PerformClick()

        ' The blank CaCl box is written back as "0" by the calculation.
        Assert.Equal("0", form.txtAddCaCl.Text)
        Assert.Equal("46", form.txtCaMash.Text)
        Assert.Equal("150", form.txtHCO3Mash.Text)
        Assert.Equal("58", form.txtCaBeer.Text)
        Assert.Equal("6", form.txtMgBeer.Text)
        Assert.Equal("34", form.txtClBeer.Text)
        Assert.Equal("23", form.txtNaBeer.Text)
        Assert.Equal("13", form.txtSO4Beer.Text)
        ' 13 / 34 = 0.38, which rounds to 0.4.
        Assert.Equal("0.4", form.txtSO4_to_Cl_ratio.Text)
        Assert.Equal("87", form.txtRA.Text)
        Assert.Equal(Color.Black, form.txtRA.ForeColor)
        Assert.Equal("7.6", form.txtHårdhed_mash.Text)
        Assert.Equal("7.6", form.txtHårdhed_basewater.Text)
        Assert.Equal("0", form.txtHårdhed_added.Text)
        Assert.Equal("24", form.txtEBC_Low.Text)
        Assert.Equal("34", form.txtEBC_High.Text)
        Assert.Equal("29", form.txt_EBC_Average.Text)
        Assert.Equal(TableColor("12.4"), form.picEBClow.BackColor)
        Assert.Equal(TableColor("17.3"), form.picEBChigh.BackColor)
        Assert.Equal(TableColor("14.8"), form.picEBCaverage.BackColor)
        Assert.Equal(Info, IconColor(form.picCl))
        Assert.Equal("2.9", form.txtCalculated_Laktol_Needed.Text)

        form.chkOnTop.Checked = True
        Assert.True(form.TopMost)
        form.chkOnTop.Checked = False
        Assert.False(form.TopMost)

        ' Running the module's initializer again stands in for its first use with an empty mash
        ' water box.
        form.txtMashWaterAmount.Text = ""
        GetType(RACalculater).TypeInitializer.Invoke(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub WaterAdjustmentWarnsAboveEachIonLimit()
        form.TabCollection.SelectedTab = form.TabWaterAjustments
        SetSalts("0", "0", "0", "0", "0", "20", "0")
        form.cmdCalculate.PerformClick()
        ' 20 of table salt pushes Na and Cl over their limits while Mg and SO4 stay below theirs.
        ' The arrays compare in the order Na, Cl, Mg, SO4.
        Assert.Equal({Warning, Warning, Info, Info}, {IconColor(form.picNa), IconColor(form.picCl), IconColor(form.picMg), IconColor(form.picSO4)})

        SetSalts("20", "0", "10", "0", "0", "0", "0")
        form.cmdCalculate.PerformClick()
        ' Gypsum and Epsom salt raise SO4 and Mg, so only those two show the warning icon.
        Assert.Equal({Info, Info, Warning, Warning}, {IconColor(form.picNa), IconColor(form.picCl), IconColor(form.picMg), IconColor(form.picSO4)})
    End Sub

    <Fact>
    Public Sub EbcSwatchesClampToTheEndsOfTheTable()
        form.TabCollection.SelectedTab = form.TabWaterAjustments
        SetSalts("0", "0", "0", "0", "20", "0", "0")
        form.cmdCalculate.PerformClick()
        Assert.Equal("869", form.txtRA.Text)
        Assert.Equal(Color.Red, form.txtRA.ForeColor)
        Assert.Equal("151", form.txtEBC_Low.Text)
        ' An EBC of 151 lies beyond the table, and both swatches are expected to show the "30.0"
        ' row's colour.
        Assert.Equal(TableColor("30.0"), form.picEBClow.BackColor)
        Assert.Equal(TableColor("30.0"), form.picEBChigh.BackColor)

        SetSalts("0", "0", "0", "0", "0", "0", "20")
        form.cmdCalculate.PerformClick()
        Assert.Equal("-628", form.txtRA.Text)
        Assert.Equal(Color.Black, form.txtRA.ForeColor)
        Assert.Equal("0", form.txt_EBC_Average.Text)
        ' A negative RA drives EBC to 0, and the swatches take the colour of the first row, "0.1".
        Assert.Equal(TableColor("0.1"), form.picEBClow.BackColor)
        Assert.Equal(TableColor("0.1"), form.picEBCaverage.BackColor)
    End Sub

    <Fact>
    Public Sub DipstickLitresAndFinalGravity()
        form.TabCollection.SelectedTab = form.TabNedstik
        form.txtBoilGravity.Text = "1.045"
        form.txtEvapBoil.Text = "4"
        form.txtYeastStarter.Text = "0"
        form.txtRemainingBoilTime.Text = "60"
        ' The dipstick box is set last, so its handler runs Nedstik and then FinalGravity with
        ' every other input already in place.
        form.txtNedstik.Text = "20"

        Assert.Equal("25.1", form.txtLiterUkorrigeret.Text)
        ' 25.1 L × 0.96 = 24.096, shown as 24.1. FinalGravity re-reads this rounded text.
        Assert.Equal("24.1", form.txtLiterVarmeKorrigeret.Text)
        ' Evaporation is 4 L/h for 60 min, which is 4 L, so the volume is 24.1 − 4 + 0 = 20.1. The
        ' gravity is 45 × 24.1 / 20.1 = 53.96, which rounds to 54 and shows as 1.054.
        Assert.Equal("1.054", form.txtFinalGravity.Text)
        Assert.Equal("20.1", form.txtCalcFinalVol.Text)

        form.txtRemainingBoilTime.Text = "30"
        ' At 30 min the evaporation is 2 L, so the volume is 22.1. The gravity is 45 × 24.1 / 22.1
        ' = 49.07, which becomes 1.049.
        Assert.Equal("1.049", form.txtFinalGravity.Text)
        Assert.Equal("22.1", form.txtCalcFinalVol.Text)

        ' Entering the tab with an empty dipstick box, and a blank line and a third line in the
        ' kettle file, leave the reading to the two rows.
        Dim kettlePath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Kettle.txt")
        Dim shippedKettle = File.ReadAllText(kettlePath)
        Try
            ' The blank line has no tab and is skipped, and reading stops before the Note row.
            ' Diameter and height are both 0.4 m.
            File.WriteAllText(kettlePath, "Diameter" & vbTab & "0.4" & vbLf & vbLf & "Height" & vbTab & "0.4" & vbLf & "Note" & vbTab & "x" & vbLf)
            form.txtNedstik.Text = ""
            form.TabCollection.SelectedTab = form.TabAtten
            ' Re-entering the tab calls the dipstick handler, which exits on the empty box before
            ' reading the kettle file.
            form.TabCollection.SelectedTab = form.TabNedstik
            form.txtNedstik.Text = "30"
            ' A 30 cm reading leaves 0.4 − 0.3 = 0.1 m of liquid. π × 0.2² × 0.1 = 0.01257 m³,
            ' which is 12.6 L.
            Assert.Equal("12.6", form.txtLiterUkorrigeret.Text)
        Finally
            ' The shipped kettle file is put back even when an assertion fails, so later tests
            ' read the original dimensions.
            File.WriteAllText(kettlePath, shippedKettle)
        End Try
    End Sub

    <Fact>
    Public Sub SugarAndHopExtract()
        form.TabCollection.SelectedTab = form.TabSugar
        form.txtOG3.Text = "1.050"
        form.TxtWortFermentability.Text = "75"
        form.TxtSugarAdded.Text = "1000"
        form.TxtWortAmount.Text = "20"
        form.cmdSugar.PerformClick()

        Assert.Equal("1012", form.lblFG.Text)
        Assert.Equal("4.9", form.lblABVsugar1.Text)
        Assert.Equal("1070", form.lblCollectivOG.Text)
        Assert.Equal("1006", form.lblSugarFG.Text)
        Assert.Equal("8.4", form.lblSugarABV.Text)

        form.TabCollection.SelectedTab = form.TabHopExtract
        form.TxtHopExtractConc.Text = "50"
        form.txtExtractHoppedAmountWort.Text = "20"
        form.txtExtractIBUsWanted.Text = "30"
        form.btHopExtract.PerformClick()
        Assert.Equal("1.2", form.txtHopExtractNeeded.Text)
    End Sub
End Class
