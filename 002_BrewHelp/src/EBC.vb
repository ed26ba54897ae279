' Turns the low, average and high EBC readings held by RACalculater into background colours for
' three picture boxes. Each reading is scaled, clamped and rounded, then matched against the rows
' of MyEBCarray, so the table must be filled before Calculate_EBC_Color is called.
Option Explicit On
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Color
Module EBC
    ''' <summary>
    ''' Lookup table in which column 0 holds a key with one decimal place and columns 1 to 3 hold
    ''' the three colour components passed to FromArgb in that order.
    ''' </summary>
    Friend MyEBCarray(,) As String = New String(0, 2) {}
    Friend SRM(,) As Integer = New Integer(0, 2) {}

    Friend Function Calculate_EBC_Color() As Integer
        Dim EBC_LowOD As Double
        Dim EBC_HighOD As Double
        Dim EBC_AverageOD As Double

        Dim BlueColor As Integer
        Dim GreenColor As Integer
        Dim RedColor As Integer
        Dim BlueColor1 As Integer
        Dim GreenColor1 As Integer
        Dim RedColor1 As Integer
        Dim BlueColor2 As Integer
        Dim GreenColor2 As Integer
        Dim RedColor2 As Integer

        Dim x As Integer
        Dim y As Integer
        Dim z As Integer

        ' Each reading is divided by 1.96 before lookup; for example, an EBC_low of 20 gives about
        ' 10.204.
        EBC_LowOD = RACalculater.EBC_low / 1.96
        EBC_HighOD = RACalculater.EBC_high / 1.96
        EBC_AverageOD = RACalculater.EBC_Average / 1.96

        ' Clamping keeps each scaled value between 0.1 and 30.0, so readings outside that range
        ' take the end values.
        If EBC_LowOD < 0.1 Then
            EBC_LowOD = 0.1
        End If
        If EBC_AverageOD < 0.1 Then
            EBC_AverageOD = 0.1
        End If
        If EBC_HighOD < 0.1 Then
            EBC_HighOD = 0.1
        End If
        If EBC_LowOD > 30.0 Then
            EBC_LowOD = 30.0
        End If
        If EBC_AverageOD > 30.0 Then
            EBC_AverageOD = 30.0
        End If
        If EBC_HighOD > 30.0 Then
            EBC_HighOD = 30.0
        End If


        ' A row matches when its column 0 equals the value rounded to one decimal place, so 10.204
        ' matches a key of 10.2. With no match the box keeps its previous colour, and with
        ' duplicate keys the last matching row wins.
        For x = 0 To MyEBCarray.GetUpperBound(0)
            If MyEBCarray(x, 0) = Math.Round(EBC_LowOD, 1) Then
                BlueColor = MyEBCarray(x, 1)
                GreenColor = MyEBCarray(x, 2)
                RedColor = MyEBCarray(x, 3)
                f.picEBClow.BackColor = FromArgb(BlueColor, GreenColor, RedColor)
            End If
        Next x
        ' Same lookup for the average value, applied to picEBCaverage.
        For y = 0 To MyEBCarray.GetUpperBound(0)
            If MyEBCarray(y, 0) = Math.Round(EBC_AverageOD, 1) Then
                BlueColor1 = MyEBCarray(y, 1)
                GreenColor1 = MyEBCarray(y, 2)
                RedColor1 = MyEBCarray(y, 3)
                f.picEBCaverage.BackColor = FromArgb(BlueColor1, GreenColor1, RedColor1)
            End If
        Next y
        ' Same lookup for the high value, applied to picEBChigh.
        For z = 0 To MyEBCarray.GetUpperBound(0)
            If MyEBCarray(z, 0) = Math.Round(EBC_HighOD, 1) Then
                BlueColor2 = MyEBCarray(z, 1)
                GreenColor2 = MyEBCarray(z, 2)
                RedColor2 = MyEBCarray(z, 3)
                f.picEBChigh.BackColor = FromArgb(BlueColor2, GreenColor2, RedColor2)
            End If
        Next z
    End Function

End Module
