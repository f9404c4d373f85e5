''' <summary>
''' Value type grouping five Date fields with the Integer counts aulasDadas and totalTrabalhos.
''' </summary>
Public Structure Configuracoes
    Dim dataP1, dataP2, dataT1, dataT2, dataT3 As Date
    Dim aulasDadas, totalTrabalhos As Integer
End Structure
