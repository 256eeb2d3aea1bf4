-- The tables that IES reads: one row for each company's year (IESDA), its amounts (IESDA_V) and its
-- texts (IESDA_T), each by annex (AnexoIES) and field code (CampoIES).
CREATE TABLE IESDA (
    IdIES int NOT NULL PRIMARY KEY,
    CodIES nvarchar(20) NOT NULL,
    NomeEmpIES nvarchar(100) NULL,
    AnoIES nvarchar(4) NULL,
    NifEmpIES nvarchar(20) NULL,
    DtIniIES datetime NULL,
    DtFimIES datetime NULL,
    RepFinIES smallint NULL,
    CAEEmpIES nvarchar(5) NULL,
    VolNegEmpIES smallint NULL,
    CTAEmpIES nvarchar(10) NULL,
    NEstabIES smallint NULL,
    DeclTipoIES smallint NULL,
    StEmpIES smallint NULL,
    StDtIES datetime NULL,
    NIFRespIES nvarchar(20) NULL,
    NIFTocIES nvarchar(20) NULL,
    NormaIES int NULL
);

CREATE TABLE IESDA_V (
    IdIES int NOT NULL,
    AnexoIES nvarchar(1) NOT NULL,
    CampoIES nvarchar(50) NOT NULL,
    ValorIES decimal(15, 2) NULL
);

CREATE TABLE IESDA_T (
    IdIES int NOT NULL,
    AnexoIES nvarchar(1) NOT NULL,
    CampoIES nvarchar(50) NOT NULL,
    TextoIES nvarchar(4000) NULL
);
