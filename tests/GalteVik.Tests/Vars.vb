Imports GalteVik

Module Vars
    ''' <summary>The variable at address (and bit) as a caller describes it.</summary>
    Function Var(ByVal address As Integer, Optional ByVal bit As Integer = 0) As ComCNOsai.stVAR
        Dim v As ComCNOsai.stVAR
        v.nAddress = address
        v.nBit = bit
        Return v
    End Function
End Module
