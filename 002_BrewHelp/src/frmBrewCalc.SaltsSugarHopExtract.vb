' Event handlers for the brewing calculator form's water, sugar and hop-extract tabs, plus small
' help popups. The Calculate button fills blank salt boxes with "0", then runs WaterNeeded,
' Adjust_water, SaltConcentration_in_Beer and Calculate_EBC_Color in that order. WaterNeeded
' stores its results in module_Calc's shared variables and text boxes before the later steps run.
' Sugar and HopExtract each read text boxes, compute, and write rounded results to labels or
' boxes. They run both from their buttons and whenever their tab is entered. Several values are
' read through the shared form reference f rather than through Me.
Partial Public Class frmBrewCalc
    Inherits System.Windows.Forms.Form

#Region "Calculate button (Water tab)"
    ''' <summary>
    ''' Empty salt boxes become "0" so later numeric conversions of these fields don't fail on blank
    ''' input. Only truly empty text is replaced; whitespace or letters are left as they are.
    ''' WaterNeeded must run first, because it refreshes the shared water volumes and the mash-water
    ''' box before the other steps.
    ''' </summary>
    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        If txtAddBakingSoda.Text = "" Then
            txtAddBakingSoda.Text = "0"
        End If

        If txtAddCaCl.Text = "" Then
            txtAddCaCl.Text = "0"
        End If


        If txtAddChalk.Text = "" Then
            txtAddChalk.Text = "0"
        End If

        If txtAddEpsum.Text = "" Then
            txtAddEpsum.Text = "0"
        End If

        If txtAddGypsum.Text = "" Then
            txtAddGypsum.Text = "0"
        End If
        If txtAddLaktol.Text = "" Then
            txtAddLaktol.Text = "0"
        End If

        If txtAddTableSalt.Text = "" Then
            txtAddTableSalt.Text = "0"
        End If

        'Necessary to get a better accuracy in calculations of RA from laktol
        WaterNeeded()

        'Adjust the water
        Adjust_water()

        'Calculate the salt concentrations in the beer
        SaltConcentration_in_Beer()

        'Calculate the beer Color
        Calculate_EBC_Color()
    End Sub
#End Region

#Region "OpenHelpWindow ion definitions (Water tab)"

    ''' <summary>
    ''' Each ion picture shows a fixed informational message with only an OK button. Nothing is
    ''' computed or changed.
    ''' </summary>
    Private Sub picCa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCa.Click
        Dim dr As DialogResult
        dr = MessageBox.Show("Typical brewing Range = 50-150 ppm." & ControlChars.NewLine & "Calcium is the principal ion that determines water hardness and has a +2 charge. As it is in our own bodies, calcium is instrumental to many yeast, enzyme, and protein reactions, both in the mash and in the boil. It promotes clarity, flavor, and stability in the finished beer. Calcium additions may be necessary to assure sufficient enzyme activity for some mashes in water that is low in calcium. Calcium that is matched by bicarbonates in water is referred to as temporary hardness. Temporary hardness can be removed by boiling (see Bicarbonate). Calcium that is left behind after the temporary hardness has been removed is called permanent hardness", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub picMg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMg.Click
        Dim dr As DialogResult
        dr = MessageBox.Show("Brewing Range = 10-30 ppm." & ControlChars.NewLine & "This ion behaves very similarly to Calcium in water, but is less efficacious. It also contributes to water hardness. Magnesium is an important yeast nutrient in small amounts (10 -20 ppm), but amounts greater than 50 ppm tend to give a sour-bitter taste to the beer. Levels higher than 125 ppm have a laxative and diuretic affect", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub picCl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCl.Click
        Dim dr As DialogResult
        dr = MessageBox.Show("Brewing Range = 0-250 ppm." & ControlChars.NewLine & "The chloride ion also accentuates the flavor and fullness of beer. Concentrations above 300 ppm (from heavily chlorinated water or residual bleach sanitizer) can lead to mediciney flavors due to chlorophenol compounds.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub picNa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNa.Click
        Dim dr As DialogResult
        dr = MessageBox.Show("Brewing Range = 0-150 ppm." & ControlChars.Cr & "Sodium can occur in very high levels, particularly if you use a salt-based (i.e. ion exchange) water softener at home. In general, you should never use softened water for mashing. You probably needed the calcium it replaced and you definitely don't need the high sodium levels. At levels of 70 - 150 ppm it rounds out the beer flavors, accentuating the sweetness of the malt. But above 200 ppm the beer will start to taste salty. The combination of sodium with a high concentration of sulfate ions will generate a very harsh bitterness. Therefore keep at least one or the other as low as possible, preferably the sodium.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub picSO4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSO4.Click
        Dim dr As DialogResult
        dr = MessageBox.Show("Brewing Range = 50-150 ppm for normally bitter beers, 150-350 ppm for very bitter beers" & ControlChars.NewLine & "The sulfate ion also combines with Ca and Mg to contribute to permanent hardness. It accentuates hop bitterness, making the bitterness seem drier, more crisp. At concentrations over 400 ppm however, the resulting bitterness can become astringent and unpleasant, and at concentrations over 750 ppm, it can cause diarrhea. Sulfate is only weakly alkaline and does not contribute to the overall alkalinity of water.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

#Region "Open Kettle dimensions menu"

    Private Sub KettleDimensionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KettleDimensionsToolStripMenuItem1.Click
        ' Starts Notepad as a separate process on the file at KettlePath and returns at once. The
        ' form neither waits for the edit nor rereads the file here.
        System.Diagnostics.Process.Start("notepad.exe", KettlePath)
    End Sub

#End Region

#Region "Salt helpwindow"
    Private Sub picSO4toClRatio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSO4toClRatio.Click
        Dim dr As DialogResult
        dr = MessageBox.Show("If you are intending to brew a hoppy beer, use sulfate" & ControlChars.NewLine & "salts to move the balance towards bitter (ratio > 1). If you" & ControlChars.NewLine & "are intending to brew a malt dominated beer, then use" & ControlChars.NewLine & "chloride salts to move the balance to malty (ratio < 1)." & ControlChars.NewLine & "Alternatively, you can use a combination of" & ControlChars.NewLine & "chloride and sulfate salts to keep the character" & ControlChars.NewLine & "balanced (ratio ~  1).", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region

#Region "Sugar tab"
    Private Sub cmdSugar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSugar.Click

        Sugar()
    End Sub

    ''' <summary>
    ''' Gravities are handled as whole points, e.g. 1.050 becomes 1050. The decimal point is simply
    ''' deleted, so the OG must carry three digits after it: "1.05" would become 105. Worked example
    ''' with OG 1.050 and fermentability 75: Xup = 50 × 0.75 = 37.5, BatchFG = 1012.5 and ABV = 37.5
    ''' / 7.65 ≈ 4.9. Non-numeric text in any read box throws InvalidCastException.
    ''' </summary>
    Private Sub Sugar()
        Dim SugarAdd, SugarUp, Xo, Xup, Xd, CollectivOG As Double

        Dim Attenuation As Single
        Dim ABV As Double
        Dim BatchFG As Double
        Dim Max_fermen As Single
        Dim WortAmount As Double

        Dim CollectivFG As Double

        Dim OGstring As String
        Dim OG As Double

        'Get the OG from the master form
        OGstring = f.txtOG3.Text

        'Remove any point in the OG value (so you can enter points of 1.045 or 1045)
        'Get the Attenuation
        Max_fermen = CType(f.TxtWortFermentability.Text, Single) / 100

        'Calculate the OG in proper format
        OG = CType(OGstring.Replace(".", ""), Double)

        'The Gravity added by sugar (in the wort)
        Xup = (OG - 1000) * Max_fermen
        'Calculate the Final Gravity
        BatchFG = OG - Xup

        'Calculate the ABV in the original batch.
        ABV = CSng(CSng(OG - BatchFG) / 7.65)

        'Get the Sugar and volume added
        SugarAdd = CType(TxtSugarAdded.Text, Single)
        ' Both inputs pass through Single before being stored in Double, so they carry only Single
        ' precision. A zero wort amount yields Infinity or NaN in the Double divisions below
        ' rather than an exception.
        WortAmount = CType(TxtWortAmount.Text, Single)

        'The gravity of the Sugar added
        SugarUp = SugarAdd / 17 / WortAmount

        'Calculate the new Volume
        Xd = WortAmount * SugarUp / 100

        'Solve the Olin equation
        'Xo = OG1*V1 / V1 + V2,           V2 = sugaradd*789, OGnew = (xo-1)/1000 cancel 789 with 1000
        Xo = SugarAdd / WortAmount / 2.469 + OG

        'Calculate the Collectiv FG
        CollectivFG = (WortAmount * BatchFG + 789 * Xd) / (WortAmount + Xd)

        'Apply the values to the labels
        lblFG.Text = Math.Round(BatchFG, 0).ToString
        ' Continuing the example with SugarAdd 500 and WortAmount 20: SugarUp ≈ 1.4706 and Xd ≈
        ' 0.294. Xo = 25 / 2.469 + 1050 ≈ 1060.1, and CollectivFG = (20 × 1012.5 + 789 × 0.294) /
        ' 20.294 ≈ 1009.3.
        lblABVsugar1.Text = Math.Round(ABV, 1).ToString
        lblCollectivOG.Text = Math.Round(Xo, 0).ToString
        lblSugarFG.Text = Math.Round(CollectivFG, 0).ToString
        ' The sugar ABV uses the unrounded Xo and CollectivFG, so it can differ slightly from a
        ' figure worked out from the displayed labels. In the example, (1060.1 − 1009.3) / 7.65 ≈
        ' 6.6.
        lblSugarABV.Text = Math.Round((Xo - CollectivFG) / 7.65, 1).ToString

    End Sub


#End Region

#Region "Hop extract tab"
    ''' <summary>
    ''' The tab control is resized first, and the form's client area is then matched to it. Sugar
    ''' runs on entry so the labels reflect the current inputs; blank or non-numeric boxes make
    ''' entering the tab throw.
    ''' </summary>
    Private Sub TabSugar_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabSugar.Enter
        TabCollection.Width = 647
        TabCollection.Height = 232
        Me.ClientSize = TabCollection.ClientSize

        Sugar()
    End Sub

    ''' <summary>
    ''' Same resize-then-recompute pattern as the sugar tab, with this tab's own dimensions.
    ''' </summary>
    Private Sub TabHopExtract_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabHopExtract.Enter
        TabCollection.Width = 668
        TabCollection.Height = 152
        Me.ClientSize = TabCollection.ClientSize

        HopExtract()
    End Sub

    ''' <summary>
    ''' The required extract equals the wanted IBU divided by 1000, times the wort volume, divided
    ''' by the concentration as a fraction. Example: 30 IBU, volume 20, concentration 50 gives 30 /
    ''' 1000 × 20 / 0.5 = 1.2. A concentration of 0 divides by zero in Double and displays Infinity
    ''' or NaN.
    ''' </summary>
    Private Sub HopExtract()
        Dim HopConcentration, VolumeOfWort, AmountOfAlpaHopExtract_pr_L, IBUsWanted As Double

        'What is the concentration of the hops
        HopConcentration = CType(TxtHopExtractConc.Text, Double)

        'How much wort is the extract going to be added to
        VolumeOfWort = CType(txtExtractHoppedAmountWort.Text, Double)

        'How many IBU do we want in the wort
        IBUsWanted = CType(txtExtractIBUsWanted.Text, Double)

        'How much alpha hop extract are needed
        AmountOfAlpaHopExtract_pr_L = IBUsWanted / 1000 * VolumeOfWort / (HopConcentration / 100)

        ' Rounded to one decimal for display only; nothing else keeps the unrounded amount.
        txtHopExtractNeeded.Text = Math.Round(AmountOfAlpaHopExtract_pr_L, 1).ToString
    End Sub


    ''' <summary>
    ''' Same computation as on tab entry, for re-running after the inputs are edited.
    ''' </summary>
    Private Sub btHopExtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHopExtract.Click
        HopExtract()
    End Sub
#End Region

#Region "RA as other units"
    Private Sub picRA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRA.Click
        Dim RA_mEq_L, RA_ppm_HCO3, RA_in_PlattnerResiduum As Double
        Dim dr As DialogResult
        Dim ShowString As String
        ' The salts term is RACalculater.RA_from_salts divided by 50. The laktol term is
        ' subtracted from it, scaled by RACalculater.Laktol_Conc and by 11.8 / 0.88, per unit of
        ' mash water. Both boxes come from form f, not from Me. Example: RA_from_salts 100 with no
        ' laktol gives 2.0, shown as mEq/l. A mash-water value of 0 makes the result Infinity or
        ' NaN.
        RA_in_PlattnerResiduum = (RACalculater.RA_from_salts / 50) - (CType(f.txtAddLaktol.Text, Double) * RACalculater.Laktol_Conc / 0.88 * 11.8 / CType(f.txtMashWaterAmount.Text, Double))
        ' 61 converts the equivalents figure to ppm HCO3, e.g. 2.0 × 61 = 122.
        RA_ppm_HCO3 = RA_in_PlattnerResiduum * 61
        ShowString = "RA as ppm HCO3  " & Math.Round(RA_ppm_HCO3, 2).ToString & ControlChars.NewLine & "RA as mEq/l  " & Math.Round(RA_in_PlattnerResiduum, 2).ToString
        dr = MessageBox.Show(ShowString, "Other units of RA", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

#Region "EBC color"
    ''' <summary>
    ''' Shows a fixed explanatory text only; no color value is computed here.
    ''' </summary>
    Private Sub picEBC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEBC.Click
        Dim showstring As String
        Dim dr As DialogResult

        showstring = "The more roasted malt that is used to achieve the desired" & ControlChars.NewLine & "beer color the less pH drop can be expected per unit of color." & ControlChars.NewLine & "This is because that roasted malts have less acidity per" & ControlChars.NewLine & "unit of color compared to crystal malts"

        dr = MessageBox.Show(showstring, "Other units of RA", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

    ''' <summary>
    ''' The two checks together make TopMost follow the checkbox state on every change.
    ''' </summary>
    Private Sub chkOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnTop.CheckedChanged
        If chkOnTop.Checked = False Then
            Me.TopMost = False
        End If

        If chkOnTop.Checked = True Then
            Me.TopMost = True
        End If
    End Sub
End Class
