Imports PE_101._PE101

' The caller's part: the data of one PE101 absence form (a teacher's absence, the classes and
' the activity it affects), with the scissors image the form reads from the library's
' resources, printed back.
Module Program
    Sub Main()
        Dim pe101 As New Formula With {
            .ProfessorAfaltar = "Ana Martins",
            .DiaAfaltar = "12/03/2025",
            .MotivoFalta = "Consulta médica",
            .JustificadasSperdaRetribuicao = True,
            .DataAssinaturaProfessor = "10/03/2025"}
        pe101.Disciplinas.Add(New Formula.Disciplina With {.Nome = "Matemática", .Ano = "7", .Turma = "A", .Horario = "08:30-09:20"})
        pe101.Disciplinas.Add(New Formula.Disciplina With {.Nome = "Ciências Naturais", .Ano = "8", .Turma = "B", .Horario = "10:30-11:20"})
        pe101.Atividades.Add(New Formula.Atividade With {.Nome = "Clube de Xadrez", .Horario = "14:00-15:00"})

        Console.WriteLine("Professor: {0}; dia: {1}; motivo: {2}", pe101.ProfessorAfaltar, pe101.DiaAfaltar, pe101.MotivoFalta)
        Console.WriteLine("Justificada sem perda de retribuição: {0}; assinada pelo professor em {1}", pe101.JustificadasSperdaRetribuicao, pe101.DataAssinaturaProfessor)
        For Each d In pe101.Disciplinas
            Console.WriteLine("Disciplina: {0}, {1}.º {2}, {3}", d.Nome, d.Ano, d.Turma, d.Horario)
        Next
        For Each a In pe101.Atividades
            Console.WriteLine("Atividade: {0}, {1}", a.Nome, a.Horario)
        Next
        Dim tesoura = pe101.Tesoura
        Console.WriteLine("Tesoura: imagem de {0}x{1}", tesoura.Width, tesoura.Height)
    End Sub
End Module
