Module RACalculater
    'Global declarations for RA Calculator
    Friend Laktol_Conc As Double = 0.8
    ''' <summary>
    ''' Read once, when the module is first used; Val gives 0 for an empty or non-numeric box. The
    ''' formulas below read the text box directly instead of this field.
    ''' </summary>
    Friend MashWaterAmount As Double = Val(f.txtMashWaterAmount.Text)


    Friend Adjusted_mEq_acid, RA_from_salts, RA_total As Double
    Friend Laktol_for_spargewater As Double

    Friend Effectiv_Hardness_as_CaCO3 As Double

    Friend Added_Laktol As Double
    Friend EBC_low, EBC_high, EBC_Average As Double
    Friend Na_Beer_Conc, Ca_Beer_Conc, Cl_Beer_Conc, Mg_Beer_Conc, SO4_Beer_Conc As Double
    Friend Na_Conc, Ca_Conc, Cl_Conc, Mg_Conc, SO4_Conc, HCO3_Conc As Double

    ''' <summary>
    ''' Results go to the module fields only. Adjust_water must copy them to the mash boxes before
    ''' the other steps read those boxes.
    ''' </summary>
    Public Function IonConcentration() As Double 'Adjusts the given salt amounted into their respective ppm component

        Dim Na As Double = f.txtNa.Text 'The concentration of Na in your tapwater
        Dim Ca As Double = f.txtCa.Text 'The concentration of calcium in your tapwater
        Dim Cl As Double = f.txtCl.Text 'The concentration of chloride in your tapwater
        Dim Mg As Double = f.txtMg.Text 'The concentration of mg in your tapwater
        Dim SO4 As Double = f.txtSO4.Text 'The concentration of Sulphate in your tapwater
        Dim HCO3 As Double = f.txtHCO3.Text 'The concentration of bicarbonate in your tapwater
        Dim AddGypsum As Double = f.txtAddGypsum.Text       'The amount of Gypsum added to the water
        Dim AddChalk As Double = f.txtAddChalk.Text         'The amount of Chalk you want to add
        Dim AddCaCl As Double = f.txtAddCaCl.Text           'The amount of CaCl in gr you want to add
        Dim AddEpsum As Double = f.txtAddEpsum.Text         'the amount of Epsum/Cramola you want to add
        Dim AddBakingSoda As Double = f.txtAddBakingSoda.Text 'The amount of Baking soda you want to add
        Dim AddTableSalt As Double = f.txtAddTableSalt.Text 'The amount of TableSalt (NaCl) you want to add


        ' Each factor is mg of ion per gram of salt, divided by the litres of mash water. For
        ' example, 2 g table salt in 20 L of water with 10 ppm Na gives (787.4 + 200) / 20 = 49.4
        ' ppm.
        Na_Conc = (AddBakingSoda * 272.6 + AddTableSalt * 393.7 + f.txtMashWaterAmount.Text * Na) / f.txtMashWaterAmount.Text 'The concentration TO BE ADDED by your additions + adding the present amount
        Ca_Conc = (AddCaCl * 276.6 + AddGypsum * 234.7 + AddChalk * 401.3 + f.txtMashWaterAmount.Text * Ca) / f.txtMashWaterAmount.Text
        Cl_Conc = (AddCaCl * 480.8 + AddTableSalt * 605.7 + f.txtMashWaterAmount.Text * Cl) / f.txtMashWaterAmount.Text
        Mg_Conc = (AddEpsum * 93 + f.txtMashWaterAmount.Text * Mg) / f.txtMashWaterAmount.Text
        SO4_Conc = (AddGypsum * 558 + AddEpsum * 390 + f.txtMashWaterAmount.Text * SO4) / f.txtMashWaterAmount.Text
        HCO3_Conc = (AddChalk * 598.1 + AddBakingSoda * 715.4 + f.txtMashWaterAmount.Text * HCO3) / f.txtMashWaterAmount.Text
    End Function


    ''' <summary>
    ''' Reads txtHCO3Mash, txtCaMash and txtMgMash, so the mash boxes must already hold the values
    ''' from IonConcentration.
    ''' </summary>
    Friend Function Residual_Alkalinity() As Double 'Calculates the Residual alkalinity of the water

        Dim HCO3Mash As Double = f.txtHCO3Mash.Text
        ' HCO3 at 61 g per mEq, rescaled to CaCO3 at 50 g per mEq, so 122 ppm gives 100.
        Dim HCO3_in_CaCO3 As Double = HCO3Mash / 61 * 50   'THE AMOUNT OF BICARBONATE CONVERTED TO CACO3
        ' Ion ppm becomes mEq/L, calcium counts at 1/3.5 and magnesium at 1/7, and the sum is
        ' scaled to CaCO3. For example, 70 ppm Ca gives about 49.9.
        Effectiv_Hardness_as_CaCO3 = ((Ca_Conc / 40.08 * 2 / 3.5) + (Mg_Conc / 24.31 * 2 / 7)) * 50
        Dim Total_hardness As Double = ((Ca_Conc / 40.08 * 2) + (Mg_Conc / 24.31 * 2)) * 50
        ' CInt keeps only whole ppm before the lactic term is subtracted.
        RA_from_salts = CInt(HCO3_in_CaCO3 - Effectiv_Hardness_as_CaCO3)


        Dim CaMash As Double = f.txtCaMash.Text
        Dim MgMash As Double = f.txtMgMash.Text
        ' The mmol/L of Ca plus Mg times 5.6 gives German degrees. For example, Ca 80 and Mg 12
        ' give 13.9.
        f.txtHårdhed_mash.Text = Math.Round((5.6 * (CaMash / 40.1 + MgMash / 24.3)), 1).ToString
        Dim Ca As Double = f.txtCa.Text
        Dim Mg As Double = f.txtMg.Text
        f.txtHårdhed_basewater.Text = Math.Round((5.6 * (Ca / 40.1 + Mg / 24.3)), 1).ToString
        f.txtHårdhed_added.Text = Math.Round((5.6 * (CaMash / 40.1 + MgMash / 24.3)) - (5.6 * (Ca / 40.1 + Mg / 24.3)), 1).ToString

        RA_Final()
    End Function
    Friend Function RA_Final() As Double 'Calculates the residual alkalinity in this glass of water
        ' Laktol becomes mEq of acid per litre of mash water, times 50 to match the CaCO3 scale.
        ' For example, 5 in 20 L gives 134.1 to subtract.
        RA_total = RA_from_salts - 50 * f.txtAddLaktol.Text * Laktol_Conc / 0.88 * 11.8 / f.txtMashWaterAmount.Text
    End Function
    Friend Function EBC() As Double 'Determines the degrees of lightness your beer will get, depending on your RA
        If RA_total < -69 Then
            EBC_low = 0
        Else
            EBC_low = (1.97) * ((RA_total * (0.082) + (5.2)))
        End If
        If RA_total < -128 Then
            EBC_high = 0
        Else
            EBC_high = 1.97 * ((RA_total + 122.4) / (12.2))
        End If
        ' The average is taken before the clamps below, so a slightly negative low still lowers
        ' it. At RA 0, low is 10.2, high is 19.8 and the average is 15.0.
        EBC_Average = ((EBC_low + EBC_high) / 2)
        If EBC_low < 0 Then EBC_low = 0
        If EBC_high < 0 Then EBC_high = 0
        If EBC_Average < 0 Then EBC_Average = 0

        f.txtEBC_Low.Text = Math.Round(EBC_low, 0).ToString
        f.txtEBC_High.Text = Math.Round(EBC_high, 0).ToString
        f.txt_EBC_Average.Text = Math.Round(EBC_Average, 0).ToString
    End Function
    Friend Function Acidify_SpargeWater() As Double

        'http://archive.brewingtechniques.com/brewtech/interviews/noonan.html



        'https://www.brewersfriend.com/2012/03/02/lactic-acid-calculator-2/


        Dim BaseWaterpH As Double = f.txtBaseWaterpH.Text
        ' These are the shares of carbonic acid, bicarbonate and carbonate at this pH. The three
        ' alphas always add up to 1.
        Dim BaseRatio1 As Double = 10 ^ (BaseWaterpH - 6.38) 'Carbonic acid
        Dim BaseRatio2 As Double = 10 ^ (BaseWaterpH - 10.33)
        Dim BaseDenom, BaseAlpha0, BaseAlpha1, BaseAlpha2 As Double
        BaseDenom = 1 + BaseRatio1 + (BaseRatio1 * BaseRatio2)
        BaseAlpha0 = 1 / BaseDenom
        BaseAlpha1 = BaseRatio1 / BaseDenom
        BaseAlpha2 = (BaseRatio1 * BaseRatio2) / BaseDenom

        Dim SpargepH As Double = f.txtSpargepH.Text
        Dim SpargeRatio1 As Double = 10 ^ (SpargepH - 6.38)
        Dim SpargeRatio2 As Double = 10 ^ (SpargepH - 10.33)
        Dim SpargeDenom, SpargeAlpha0, SpargeAlpha1, SpargeAlpha2 As Double
        SpargeDenom = 1 + SpargeRatio1 + (SpargeRatio1 * SpargeRatio2)
        SpargeAlpha0 = 1 / SpargeDenom
        SpargeAlpha1 = SpargeRatio1 / SpargeDenom
        SpargeAlpha2 = (SpargeRatio1 * SpargeRatio2) / SpargeDenom

        Dim EndpointpH, EndpointRatio1, EndpointRatio2 As Double
        Dim EndpointDenom, EndpointAlpha0, EndpointAlpha1, EndpointAlpha2 As Double
        EndpointpH = 4.3 'The pH at which the alkalinity is titrated
        EndpointRatio1 = 10 ^ (EndpointpH - 6.38)
        EndpointRatio2 = 10 ^ (EndpointpH - 10.33)
        EndpointDenom = 1 + EndpointRatio1 + (EndpointRatio1 * EndpointRatio2)
        EndpointAlpha0 = 1 / EndpointDenom
        EndpointAlpha1 = EndpointRatio1 / EndpointDenom
        EndpointAlpha2 = (EndpointRatio1 * EndpointRatio2) / EndpointDenom

        Dim Alkalinity, TotalCarbonate, Acid_mEq As Double
        ' The factors 50/61 and 1/50 leave ppm divided by 61, so 183 ppm gives 3.0 mEq/L.
        Alkalinity = f.txtHCO3.Text * (50 / 61) / 50 'HCO3 in the base water expressed in terms of meq/L
        TotalCarbonate = Alkalinity / (EndpointAlpha0 - BaseAlpha0 + (BaseAlpha2 - EndpointAlpha2))
        ' This is the acid needed to shift the carbonate shares from the base pH to the sparge pH,
        ' plus the change in free hydrogen ions.
        Acid_mEq = TotalCarbonate * (SpargeAlpha0 - BaseAlpha0 + (BaseAlpha2 - SpargeAlpha2)) + 10 ^ (-SpargepH) - 10 ^ (-BaseWaterpH)

        Dim LacticMolarMass, LacticpK1, LacticpK2, LacticpK3 As Double
        Dim LacticRatio1, LacticRatio2, LacticRatio3 As Double
        Dim LacticFraction, LacticAlpha0, LacticAlpha1, LacticAlpha2, LacticAlpha3, LacticCharge As Double
        LacticMolarMass = 90.08
        LacticpK1 = 3.08
        ' With pK2 and pK3 at 20, those terms are effectively zero, so lactic acid acts as
        ' monoprotic. At pH 5.5 the charge is about 0.996.
        LacticpK2 = 20
        LacticpK3 = 20
        LacticRatio1 = 10 ^ (SpargepH - LacticpK1)
        LacticRatio2 = 10 ^ (SpargepH - LacticpK2)
        LacticRatio3 = 10 ^ (SpargepH - LacticpK3)
        LacticFraction = 1 / (1 + LacticRatio1 + LacticRatio1 * LacticRatio2 + LacticRatio1 * LacticRatio2 * LacticRatio3)
        LacticAlpha0 = LacticFraction
        LacticAlpha1 = LacticAlpha0 * LacticRatio1
        LacticAlpha2 = LacticRatio1 * LacticRatio2 * LacticFraction
        LacticAlpha3 = LacticRatio1 * LacticRatio2 * LacticRatio3 * LacticFraction
        LacticCharge = LacticAlpha1 + 2 * LacticAlpha2 + 3 * LacticAlpha3

        Adjusted_mEq_acid = (Acid_mEq / LacticCharge)
        ' When the base pH is at or below the target, no acid is needed.
        If BaseWaterpH > SpargepH Then
            Laktol_for_spargewater = (f.txtSpargeWaterVolume.Text * (Adjusted_mEq_acid / (11.8)) * 88 / 80) 'The acidity of 0.88% laktol eq. to 11.8meq/g active substance
        Else
            Laktol_for_spargewater = 0
        End If

    End Function
    Friend Function Adjust_water() As Double
        IonConcentration()
        ' These boxes are read back by SaltConcentration_in_Beer and Residual_Alkalinity, so they
        ' must be written first.
        f.txtCaMash.Text = Math.Round(Ca_Conc).ToString
        f.txtNaMash.Text = Math.Round(Na_Conc).ToString
        f.txtClMash.Text = Math.Round(Cl_Conc).ToString
        f.txtSO4Mash.Text = Math.Round(SO4_Conc).ToString
        f.txtMgMash.Text = Math.Round(Mg_Conc).ToString
        f.txtHCO3Mash.Text = Math.Round(HCO3_Conc).ToString

        SaltConcentration_in_Beer()
        f.txtCaBeer.Text = Math.Round(Ca_Beer_Conc).ToString
        f.txtClBeer.Text = Math.Round(Cl_Beer_Conc).ToString
        f.txtNaBeer.Text = Math.Round(Na_Beer_Conc).ToString
        f.txtMgBeer.Text = Math.Round(Mg_Beer_Conc).ToString
        f.txtSO4Beer.Text = Math.Round(SO4_Beer_Conc).ToString

        Dim SO4_to_Cl_ratio As Double
        ' With 0 ppm chloride the ratio becomes infinity or NaN instead of raising an error.
        SO4_to_Cl_ratio = SO4_Beer_Conc / Cl_Beer_Conc
        f.txtSO4_to_Cl_ratio.Text = Math.Round(SO4_to_Cl_ratio, 1).ToString

        'Whether the values in the salt concentration is within the limits

        If CInt(f.txtClBeer.Text) > 250 Then
            f.picCl.Image = My.Resources.warning
        Else
            f.picCl.Image = My.Resources.info
        End If
        ' The limits are checked against the rounded whole-ppm text, not the unrounded fields.
        If CInt(f.txtMgBeer.Text) > 30 Then
            f.picMg.Image = My.Resources.warning
        Else
            f.picMg.Image = My.Resources.info
        End If
        If CInt(f.txtNaBeer.Text) > 150 Then
            f.picNa.Image = My.Resources.warning
        Else
            f.picNa.Image = My.Resources.info
        End If
        If CInt(f.txtSO4Beer.Text) > 350 Then
            f.picSO4.Image = My.Resources.warning
        Else
            f.picSO4.Image = My.Resources.info
        End If

        'Shows the effect on residual alkalinity
        Residual_Alkalinity() 'RA is based on the sample of water been tested in the waterlab

        If RA_total > 250 Then
            f.txtRA.ForeColor = Color.Red
        Else
            f.txtRA.ForeColor = Color.Black
        End If
        f.txtRA.Text = Math.Round(RA_total).ToString

        'Shows the effects on beer colour

        EBC()

        'Determines the amount of laktol need to acidify your sparge water

        Acidify_SpargeWater() 'The caclulated amount of laktol to acidify the sparge water

        f.txtCalculated_Laktol_Needed.Text = Math.Round(Laktol_for_spargewater, 1).ToString

    End Function

    ''' <summary>
    ''' Mash ions come from the adjusted mash boxes. Sparge ions come from the untreated base water,
    ''' taken over the sparge volume minus Tab_Masken.
    ''' </summary>
    Friend Function SaltConcentration_in_Beer() As Double 'CALCULATES THE SALT CONCENTRATION IN THE FINALIZED BEER

        'Determines the concentration of salt in the basewater
        Dim Salts_in_Ca_Mash As Double = f.txtMashWaterAmount.Text * f.txtCaMash.Text 'IN mg
        Dim Salts_in_Ca_Sparge As Double = (f.txtSpargeWaterVolume.Text - Tab_Masken) * f.txtCa.Text 'IN mg
        Dim Salts_in_Ca As Double = Salts_in_Ca_Mash + Salts_in_Ca_Sparge 'IN mg
        ' Total mg divided by the final volume plus 0.75 times the trub loss, the liquid that held
        ' the same salts. For example, 2500 mg in 25 L with a loss of 2 gives 2500 / 26.5 = 94.3.
        Ca_Beer_Conc = Salts_in_Ca / (f.txtFinalVol.Text + f.txtLossTrub.Text * 0.75) 'Adding in again the amount thats being lost in the whirlpool. That loss is about 75% of the liquid being locked in the HOT and COLD trub
        Dim Salts_in_Mg_Mash As Double = f.txtMashWaterAmount.Text * f.txtMgMash.Text 'IN mg
        Dim Salts_in_Mg_Sparge As Double = (f.txtSpargeWaterVolume.Text - Tab_Masken) * f.txtMg.Text 'IN mg
        Dim Salts_in_Mg As Double = Salts_in_Mg_Mash + Salts_in_Mg_Sparge 'IN mg
        Mg_Beer_Conc = Salts_in_Mg / (f.txtFinalVol.Text + f.txtLossTrub.Text * 0.75) 'Adding in again the amount thats being lost in the whirlpool. That loss is about 75% of the liquid being locked in the HOT and COLD trub

        Dim Salts_in_Cl_Mash As Double = f.txtMashWaterAmount.Text * f.txtClMash.Text 'IN mg
        Dim Salts_in_Cl_Sparge As Double = (f.txtSpargeWaterVolume.Text - Tab_Masken) * f.txtCl.Text 'IN mg
        Dim Salts_in_Cl As Double = Salts_in_Cl_Mash + Salts_in_Cl_Sparge 'IN mg
        Cl_Beer_Conc = Salts_in_Cl / (f.txtFinalVol.Text + f.txtLossTrub.Text * 0.75) 'Adding in again the amount thats being lost in the whirlpool. That loss is about 75% of the liquid being locked in the HOT and COLD trub


        Dim Salts_in_Na_Mash As Double = f.txtMashWaterAmount.Text * f.txtNaMash.Text 'IN mg
        Dim Salts_in_Na_Sparge As Double = (f.txtSpargeWaterVolume.Text - Tab_Masken) * f.txtNa.Text 'IN mg
        Dim Salts_in_Na As Double = Salts_in_Na_Mash + Salts_in_Na_Sparge 'IN mg
        Na_Beer_Conc = Salts_in_Na / (f.txtFinalVol.Text + f.txtLossTrub.Text * 0.75) 'Adding in again the amount thats being lost in the whirlpool. That loss is about 75% of the liquid being locked in the HOT and COLD trub

        Dim Salts_in_SO4_Mash As Double = f.txtMashWaterAmount.Text * f.txtSO4Mash.Text 'IN mg
        Dim Salts_in_SO4_Sparge As Double = (f.txtSpargeWaterVolume.Text - Tab_Masken) * f.txtSO4.Text 'IN mg
        Dim Salts_in_SO4 As Double = Salts_in_SO4_Mash + Salts_in_SO4_Sparge 'IN mg
        SO4_Beer_Conc = Salts_in_SO4 / (f.txtFinalVol.Text + f.txtLossTrub.Text * 0.75) 'Adding in again the amount thats being lost in the whirlpool. That loss is about 75% of the liquid being locked in the HOT and COLD trub
    End Function

End Module
