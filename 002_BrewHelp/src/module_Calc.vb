''' <summary>
''' Holds shared state for the calculations. WaterNeeded reads every input through f, so f must
''' refer to a form before it is called.
''' </summary>
Module module_Calc

    Friend f As frmBrewCalc
 
    'ABV & Attenuation (Beer tab)
    Friend OG2, OG, FG, Batch, BeerFactor, Attenuation, ABV As Single

    'Water use and requirents 
    Friend SpargeWater, AltVandtab, BoilVolume, MashWater, TrubLoss As Single

    'Bitterness units (Beer tab)
    Friend IBU, BUGU As Single


    'Mash tab
    Friend Fordamning_Masken, Fordampning_kogning, Tab_Masken, VandTilbage As Single

    'Water calculations
    Friend FinalSaltKoncentration As Double
    Friend Vandtab As Single

    'ABV & Attenuation
    Friend Function CalcAttenuationAndABV() As Double
        Attenuation = ((OG2 - FG) / OG2) * 100
        ABV = (OG2 - FG) / 7.65

        'BUGU 
        BUGU = IBU / OG2
    End Function

    ''' <summary>
    ''' For example, grain 5, loss 1, mash evaporation 1 over 60, boil evaporation 4 over 60, ratio
    ''' 3, final 20, trub 1 and starter 0 give mash water 15, sparge 16 and boil volume 20. Sparge
    ''' goes negative when VandTilbage exceeds final plus trub minus starter.
    ''' </summary>
    Friend Function WaterNeeded() As Single

        Tab_Masken = CType(f.txtGrainWeight.Text, Single) * CType(f.txtLossGrain.Text, Single)
        Fordamning_Masken = CType(f.txtEvapLoss.Text, Single) / 60 * CType(f.txtMashTime.Text, Single)
        Fordampning_kogning = CType(f.txtEvapBoil.Text, Single) / 60 * CType(f.txtBoilTime.Text, Single)

        'Brewing water losses
        Vandtab = Tab_Masken + Fordamning_Masken + Fordampning_kogning
        ' This needs Vandtab from the line above. Boil evaporation is already subtracted here, so
        ' sparge water covers it.
        VandTilbage = (CType(f.txtWater2GrainRatio.Text, Single) * CType(f.txtGrainWeight.Text, Single) - Vandtab)

        'Required amount of sparge water
        'added together in wanted order
        SpargeWater = CType(f.txtFinalVol.Text, Single) + CType(f.txtLossTrub.Text, Single) - CType(f.txtYeastStarter.Text, Single) - VandTilbage


        'Required amount of mash water
        MashWater = CType(f.txtGrainWeight.Text, Single) * (CType(f.txtWater2GrainRatio.Text, Single))


        'Required volume in kettle
        BoilVolume = (MashWater - Tab_Masken) + SpargeWater - Fordamning_Masken


        'Update various textboxes on Calculation tab
        f.txtSpargeWater.Text = Math.Round(SpargeWater, 1).ToString
        f.txtBoilVolume.Text = Math.Round(BoilVolume, 1).ToString
        f.txtMashWater.Text = Math.Round(MashWater, 1).ToString

        f.txtEvaporatedWater.Text = Math.Round(Fordamning_Masken + Fordampning_kogning, 1).ToString
        f.txtLostWater.Text = Math.Round(Tab_Masken + CType(f.txtLossTrub.Text, Single), 1).ToString

    End Function
End Module
