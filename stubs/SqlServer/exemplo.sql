-- Example data for the SQL Server stand-in (not a real company): the 2019 declaration EX2019 of a
-- made-up company, with a few annex A (SNC) amounts, notes and CAE codes, and annexes L, O and P.
INSERT INTO IESDA (IdIES, CodIES, NomeEmpIES, AnoIES, NifEmpIES, DtIniIES, DtFimIES, RepFinIES, CAEEmpIES,
    VolNegEmpIES, CTAEmpIES, NEstabIES, DeclTipoIES, StEmpIES, StDtIES, NIFRespIES, NIFTocIES, NormaIES)
VALUES (1, 'EX2019', 'Exemplo Comercial, Lda', '2019', '509123457', '2019-01-01', '2019-12-31', 3107, '47112',
    1, '1', 1, 0, 0, NULL, '212345672', '234567899', 1);

INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'A', 'A50011', 250000.00);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'A', 'A50012', 230000.00);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'A', 'A50021', 1500.50);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'A', 'A52123', 12.50);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'A', 'Q05A0505Aindicador', 1);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'L', 'ML_SIM', 1);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'L', 'ML01', 1000.00);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'L', 'ML02', 250.75);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'O', '508765439', 30000.00);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'O', '507654323', 27500.40);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'P', '505432102', 18250.00);
INSERT INTO IESDA_V (IdIES, AnexoIES, CampoIES, ValorIES) VALUES (1, 'P', '504321099', 9100.60);

INSERT INTO IESDA_T (IdIES, AnexoIES, CampoIES, TextoIES) VALUES (1, 'A', 'A0530A1', '47112');
INSERT INTO IESDA_T (IdIES, AnexoIES, CampoIES, TextoIES) VALUES (1, 'A', 'A0530A2', '46190');
INSERT INTO IESDA_T (IdIES, AnexoIES, CampoIES, TextoIES) VALUES (1, 'A', 'A0501N01',
    'As demonstrações financeiras foram preparadas de acordo com o SNC.');
INSERT INTO IESDA_T (IdIES, AnexoIES, CampoIES, TextoIES) VALUES (1, 'A', 'A0601N01',
    'Sem outras informações a divulgar.');
