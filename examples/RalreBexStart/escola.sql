-- A small school for the start: the tables RecalcularGraficos, NotificarCriteriosDuplicados,
-- RecarregaDataWareHouse and NotificacoesTransferenciaAlunos read or write, with a few rows. Load it
-- into data/Escola.db (see README).
create table D_Log (PK_Log integer primary key, IP text, Tipo text, Descricao text, Ficheiro blob, NomeFicheiro text, CreatedOn datetime, CreatedBy text);
create table D_Escola (PK_Escola integer primary key, Nome text, CodigoEscola text, Nif text, FK_Dre int, UsaSemestres int, AnoInicialSemestres int);
create table D_AnoLectivo (PK_AnoLectivo integer primary key, Ano int, Activo int, P1DataInicio datetime, P1DataFim datetime, P2DataInicio datetime, P2DataFim datetime, P3DataInicio datetime, P3DataFim datetime);
create table M_Turma (PK_Turma integer primary key, AnoLectivo int, FK_Ano int, Designacao text, FK_ProfessorDirectorTurma int, Previstas1P int, Previstas2P int, Previstas3P int, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime);
create table M_Matricula (PK_Matricula integer primary key, FK_Aluno int, FK_Turma int, FK_Nivel int);
create table Ficheiros (id text primary key, Conteudo text, CreatedOn datetime);
create table AnosCriteriosAvaliacaoStructure (PK integer primary key);
create table D_Mensagem (PK_Mensagem integer primary key, Titulo text, Mensagem text, Sistema int, Remetente text, IP text, CreatedOn datetime, CreatedBy text);
insert into D_Escola values (1, 'Escola Básica', '123456', '500100200', 1, 0, 0);
insert into D_AnoLectivo values (1, 2024, 1, '2024-09-10', '2024-12-15', '2025-01-05', '2025-03-30', '2025-04-10', '2025-06-20');
insert into M_Turma (PK_Turma, AnoLectivo, FK_Ano, Designacao) values (1, 2024, 7, 'A'), (2, 2024, 8, 'B');
insert into M_Matricula (FK_Aluno, FK_Turma, FK_Nivel) values (10, 1, 7), (11, 1, 7), (12, 2, 8);
insert into AnosCriteriosAvaliacaoStructure values (1), (2), (3);
