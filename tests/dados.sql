-- Test data of tests/GetDadosIESTests.vb (IdIES 1-49, CodIES 'T...'). NormaIES is 1 but on T2018S (3),
-- which is not the table's first row.
INSERT INTO IESDA (IdIES, CodIES, NomeEmpIES, AnoIES, NifEmpIES, DtIniIES, DtFimIES, RepFinIES, CAEEmpIES,
    VolNegEmpIES, CTAEmpIES, NEstabIES, DeclTipoIES, StEmpIES, StDtIES, NIFRespIES, NIFTocIES, NormaIES) VALUES
(1, 'T2019', 'Teste SNC, Lda', '2019', '500 100 200', '2019-01-01', '2019-12-31', 3107, '62010', 2, '1', 3, 1, 0, NULL, '212 345 672', '234567899', 1),
(2, 'T2018S', 'Teste Liquidacao, SA', '2018', '500100300', '2018-01-01', '2018-06-30', 3107, '47112', 1, '1', 1, 0, 2, '2018-06-30', '212345672', '234567899', 3),
(3, 'T2008', 'Teste POC, Lda', '2008', '500100400', '2008-01-01', '2008-12-31', 3107, '47112', 1, '1', 1, 0, 0, NULL, '212345672', '234567899', 1),
(4, 'T2006', 'Teste POC, Lda', '2006', '500100400', '2006-01-01', '2006-12-31', 3107, '47112', 1, '1', 1, 0, 0, NULL, '212345672', '234567899', 1),
(5, 'T2008E', 'Teste Erro, Lda', '2008', '500100500', '2008-01-01', '2008-12-31', 3107, '47112', 1, '1', 1, 0, 0, NULL, '212345672', '234567899', 1);

INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES
(1, 'A', 'A52123', 12.5), (1, 'A', 'a54312', 3), (1, 'A', 'Q05A0505Aindicador', 1), (1, 'A', 'Q05A0530Aindicador', 0),
(1, 'A', 'A52124', 0), (1, 'A', 'A99999', 7),
(1, 'L', 'ML_SIM', 1), (1, 'L', 'ML01', 100.5), (1, 'L', 'ML02', 0),
(1, 'O', '1', 1.5), (1, 'O', '2', 1.5),
(1, 'P', '1', 2.5), (1, 'P', '2', 10),
(1, 'B', 'B01', 5),
(3, 'A', 'A01011', 100), (3, 'A', 'A01013', 50), (3, 'A', 'A01021', 0), (3, 'A', 'A02013', 0),
(4, 'A', 'A01013', 50),
(5, 'A', 'A010', 5), (5, 'L', 'ML01', 7), (5, 'O', '1', 3), (5, 'P', '1', 4);

INSERT INTO IESDA_T (IdIES, AnexoIES, CampoIES, TextoIES) VALUES
(1, 'A', 'A0530A1', '62010'), (1, 'A', 'A0530A2', '  '), (1, 'A', 'A0530A3', '46190'),
(1, 'A', 'A0501N01', 'Bases de preparação'), (1, 'A', 'A0601N01', 'Outras informações'),
(3, 'A', 'A0501N01', 'Nota um');
