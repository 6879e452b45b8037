-- Tabelas do exemplo, com alguns registros (o Form1 atualiza o Id 1 e a CidadeId 1)
CREATE TABLE Alunos (Id int PRIMARY KEY, Nome varchar(50));
CREATE TABLE Cidades (CidadeId int PRIMARY KEY, CidadeNome varchar(50));

INSERT INTO Alunos VALUES (1, 'Ana'), (2, 'Bruno'), (3, 'Carla');
INSERT INTO Cidades VALUES (1, 'São Paulo'), (2, 'Rio de Janeiro'), (3, 'Curitiba'), (4, 'Recife');
