''' <summary>
''' Holds global variables for a chosen municipality and an employee ID.
''' </summary>
Module VariaveisPublicas
    '########## MUNICÍPIO ##########
    Public vp_NomeMunic As String
    Public vp_CodMunic As Long
    Public vp_UfMunic As String
    '########## FUNCIONÁRIO ##########
    Public vp_IDFunc As Integer

End Module
