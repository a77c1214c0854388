''' <summary>
''' Checks the drop arithmetic directly, with Drop building a drop of 0.2 µl protein and 0.2 µl
''' reservoir over a 1.6 M reservoir, its end state already calculated.
''' </summary>
Public Class ParametersTests

    Private Shared Function Drop(ByVal proteinSalt As Single, ByVal hygroscopicRatio As Single, ByVal crystallizationTime As Single) As TVDParameters
        Dim VD As New TVDParameters With {.DropProteinVolume = 0.2, .DropReservoirVolume = 0.2, .ProteinStockConc = 10,
            .ProteinStockSaltConc = proteinSalt, .ResSaltConc = 1.6, .EquilibrationTime = 0.5,
            .CrystallizationTime = crystallizationTime, .HygroscopicRatio = hygroscopicRatio}
        VD.CalculateConcentrationEquivalents()
        Return VD
    End Function

    <Fact>
    Public Sub ProteinSaltDrawsWaterByTheHygroscopicRatio()
        ' 0.2 + 2 * 0.05 * 0.2 / 1.6
        Dim VD = Drop(0.05, 2, 0)
        Assert.Equal(0.2125, VD.InfVolume, 5)
        Assert.Equal(0.05 * 0.2 / 0.2125, VD.InfProteinSaltConc, 5)
        ' With no protein salt the ratio drops out, leaving the reservoir's 0.2 µl.
        Assert.Equal(0.2, Drop(0, 2, 0).InfVolume, 5)
    End Sub

    <Fact>
    Public Sub SpreadIsTheWholeDilutionForFastCrystallizationAndShrinksWhenItIsSlow()
        Dim MB As New TMBParameters
        MB.CalculateConditions(Drop(0, 1, 0))
        ' Zero crystallization time makes the exponential 1, so Spread is 1 - 0.2 / 0.4 = 0.5.
        Assert.Equal(0.5, MB.Spread, 5)
        ' One characteristic time, 0.5 / 1.6 days, leaves 1/e of it.
        MB.CalculateConditions(Drop(0, 1, 0.3125))
        Assert.Equal(0.5 * Math.Exp(-1), MB.Spread, 5)
        ' Five days is 16 characteristic times, and 0.5 * e^-16, about 0.00000006, rounds to 0 at
        ' five places.
        MB.CalculateConditions(Drop(0, 1, 5))
        Assert.Equal(0, MB.Spread, 5)
    End Sub

End Class
