''' <summary>
''' Estimates the yeast cells needed, the slurry volume that supplies them, and viability that falls
''' with days since packing. Slurry reads NumberOfCells, so YeastCellsNeeded must run first; with
''' chkDate checked it uses SlurryYeastViability set by Viability_from_Packing_Date.
''' </summary>
Module Yeast
    Friend DryYeastViability, LiquidYeastViability, SlurryYeastViability As Double
    Friend PitchingRate As String
    Friend NumberOfCells, Viability As Double
    Friend NonYeast, YeastConcentration, MlSlurry As Single
    Friend Function YeastCellsNeeded() As Double
        ' Integer assignment rounds half to even; OG 1050 gives 12.5, stored as 12.
        Dim Growth As Integer = ((OG - 1000) / 4)
        NumberOfCells = BeerFactor * Batch * 1000 * Growth

    End Function
    Friend Function Slurry() As Integer

        If f.chkDate.Checked = False Then
            Viability = CSng(f.txtViability.Text) / 100
        Else
            Viability = SlurryYeastViability 'Date
        End If

        NonYeast = CSng(f.txtNonYeast.Text) / 100
        YeastConcentration = CSng(f.txtYeastConcentration.Text) * 1000000000 'cells/mL
        ' Example: 200e9 cells, 0.8 viability, 1e9 cells/mL, 0.2 non-yeast gives 312.5 mL.
        MlSlurry = NumberOfCells / Viability / YeastConcentration / (1 - NonYeast)

    End Function
    Friend Function Viability_from_Packing_Date() As Integer
        Dim ts As TimeSpan
        ts = DateTime.Now - f.dtpPackingDate.Value
        ' Falls 1.59 points a day from 94%, floored at 10%; 30 days gives 46.3%.
        SlurryYeastViability = ((-1.59) * ts.Days + 94) / 100
        If SlurryYeastViability < 0.1 Then SlurryYeastViability = 0.1
        f.lblSlurryViability.Text = Math.Round(SlurryYeastViability * 100) & " %viability"

        LiquidYeastViability = ((-0.7) * ts.Days + 96) / 100
        If LiquidYeastViability < 0.1 Then LiquidYeastViability = 0.1
        f.lblLiquidViability.Text = Math.Round(LiquidYeastViability * 100) & " %viability"

        DryYeastViability = ((-0.06) * ts.Days + 90) / 100
        If DryYeastViability < 0.3 Then DryYeastViability = 0.3
        f.lblDryViability.Text = Math.Round(DryYeastViability * 100) & " %viability"

    End Function
End Module
