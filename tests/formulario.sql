-- Test data of tests/FormularioTests.vb (F2019) and tests/ArranqueTests.vb (F2019A, a name of its own so
-- that no window of the form tests stands for it); IdIES 50-99, CodIES 'F...'.
INSERT INTO IESDA (IdIES, CodIES, NomeEmpIES, AnoIES, NifEmpIES, DtIniIES, DtFimIES, RepFinIES, CAEEmpIES,
    VolNegEmpIES, CTAEmpIES, NEstabIES, DeclTipoIES, StEmpIES, StDtIES, NIFRespIES, NIFTocIES, NormaIES) VALUES
(50, 'F2019', 'Formulário Teste, Lda', '2019', '503504564', '2019-01-01', '2019-12-31', 3107, '62010', 1, '1', 1, 0, 0, NULL, '212345672', '234567899', 1),
(51, 'F2019A', 'Arranque Teste, Lda', '2019', '503504564', '2019-01-01', '2019-12-31', 3107, '62010', 1, '1', 1, 0, 0, NULL, '212345672', '234567899', 1);

INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES
(50, 'A', 'A52123', 12.5), (50, 'A', 'Q05A0505Aindicador', 1);

INSERT INTO IESDA_T (IdIES, AnexoIES, CampoIES, TextoIES) VALUES
(50, 'A', 'A0501N01', 'Preparação das contas');
