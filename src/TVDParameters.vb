Public Class TVDParameters

    ' The vapour diffusion drop that gave crystals, as entered in the form.
    Public DropProteinVolume As Single      ' µl
    Public DropReservoirVolume As Single    ' µl
    Public ProteinStockConc As Single       ' mg/ml
    Public ProteinStockSaltConc As Single   ' M
    Public ResSaltConc As Single            ' M
    Public ResOrgConc As Single             ' %
    Public ResBufferConc As Single          ' M
    Public EquilibrationTime As Single      ' days, the 1/e time for 1 M salt
    Public CrystallizationTime As Single    ' days
    Public HygroscopicRatio As Single       ' weight of the protein's salt beside the reservoir's

    ' The drop at t = infinity, once its salt matches the reservoir's.
    Public InfVolume As Single              ' µl
    Public InfProteinConc As Single         ' mg/ml
    Public InfProteinSaltConc As Single     ' M
    Public InfSaltConc As Single            ' M
    Public InfOrgConc As Single             ' %
    Public InfBufferConc As Single          ' M
    Public CharacteristicTime As Single     ' days, the 1/e time at this reservoir's salt

    Public Sub CalculateConcentrationEquivalents()

        ' The drop loses water until its salt, the protein's counting with the hygroscopic ratio,
        ' matches the reservoir's.
        InfVolume = DropReservoirVolume + HygroscopicRatio * ProteinStockSaltConc * DropProteinVolume / ResSaltConc

        InfProteinConc = ProteinStockConc * DropProteinVolume / InfVolume
        InfProteinSaltConc = ProteinStockSaltConc * DropProteinVolume / InfVolume
        InfSaltConc = ResSaltConc * DropReservoirVolume / InfVolume
        InfOrgConc = ResOrgConc * DropReservoirVolume / InfVolume
        InfBufferConc = ResBufferConc * DropReservoirVolume / InfVolume

        ' The 1/e time scales inversely with the reservoir's salt, 1 M being its reference.
        CharacteristicTime = EquilibrationTime / ResSaltConc

    End Sub

End Class
