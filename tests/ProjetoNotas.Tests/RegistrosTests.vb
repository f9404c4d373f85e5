''' <summary>
''' Checks that Aluno and Configuracoes copy on assignment: each test fills an original, assigns it
''' to a second variable, changes every field of the copy, and asserts the original kept its values,
''' which holds only if the whole record is copied rather than shared.
''' </summary>
Public Class RegistrosTests
    <Fact>
    Public Sub AlunoCopiadoNaoMudaOOriginal()
        Dim original As New Aluno
        ' A new Aluno starts with no name, so this default is checked before any field is set.
        Assert.Null(original.nome)
        original.nome = "Ana" : original.p1 = 7 : original.p2 = 8
        original.t1 = 9 : original.t2 = 6 : original.t3 = 5 : original.presencas = 30
        Dim copia = original
        copia.nome = "Bia" : copia.p1 = 1 : copia.p2 = 2
        copia.t1 = 3 : copia.t2 = 4 : copia.t3 = 0 : copia.presencas = 10
        Assert.Equal("Ana", original.nome)
        ' The 7.0 literal makes the expected array Double, so the whole-number literals are
        ' compared as Doubles too.
        Assert.Equal({7.0, 8, 9, 6, 5}, {original.p1, original.p2, original.t1, original.t2, original.t3})
        Assert.Equal(30, original.presencas)
        Assert.Equal("Bia", copia.nome)
    End Sub

    <Fact>
    Public Sub ConfiguracoesCopiadaNaoMudaOOriginal()
        Dim original As New Configuracoes
        Assert.Equal(0, original.aulasDadas)
        Assert.Equal(0, original.totalTrabalhos)
        ' Visual Basic date literals are read month first, whatever the culture.
        Dim dia = #3/10/2026#
        original.dataP1 = dia : original.dataP2 = dia : original.dataT1 = dia
        original.dataT2 = dia : original.dataT3 = dia
        original.aulasDadas = 40 : original.totalTrabalhos = 3
        Dim copia = original
        copia.dataP1 = #1/1/2027# : copia.dataP2 = #1/1/2027# : copia.dataT1 = #1/1/2027#
        copia.dataT2 = #1/1/2027# : copia.dataT3 = #1/1/2027#
        copia.aulasDadas = 1 : copia.totalTrabalhos = 9
        Assert.Equal({dia, dia, dia, dia, dia}, {original.dataP1, original.dataP2, original.dataT1, original.dataT2, original.dataT3})
        Assert.Equal(40, original.aulasDadas)
        Assert.Equal(3, original.totalTrabalhos)
    End Sub
End Class
