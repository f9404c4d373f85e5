''' <summary>
''' Value type grouping a name, five Double fields (the single As clause types all five) and an
''' Integer presencas count.
''' </summary>
Public Structure Aluno
    Dim nome As String
    Dim p1, p2, t1, t2, t3 As Double
    Dim presencas As Integer
End Structure
