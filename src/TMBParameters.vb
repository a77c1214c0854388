Public Class TMBParameters

    ' The best guess microbatch drop: the vapour diffusion drop's end state.
    Public Volume As Single                 ' µl
    Public ProteinConc As Single            ' mg/ml
    Public ProteinSaltConc As Single        ' M
    Public SaltConc As Single               ' M
    Public OrganicsConc As Single           ' %
    Public BufferConc As Single             ' M
    Public Spread As Single                 ' fraction

    Public Sub CalculateConditions(ByVal VD As TVDParameters)

        With VD
            Volume = .InfVolume
            ProteinConc = .InfProteinConc
            ProteinSaltConc = .InfProteinSaltConc
            SaltConc = .InfSaltConc
            OrganicsConc = .InfOrgConc
            BufferConc = .InfBufferConc

            ' How far the drop still was from its end state when crystals appeared: the whole
            ' drop/reservoir dilution when they come at once, shrinking toward 0 when
            ' crystallization is slow beside equilibration.
            Spread = (1 - .InfVolume / (.DropProteinVolume + .DropReservoirVolume)) * _
                Math.Exp(-.CrystallizationTime / .CharacteristicTime)
        End With

    End Sub

End Class
