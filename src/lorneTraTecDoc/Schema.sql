-- The tables the program reads and writes: the company whose name xMainForm shows in its title, and
-- the articles of its grid and of MileNor's tblArtikliTableAdapter.
CREATE TABLE dbo.typMojaFirma (
    F_FIRMAIME nvarchar(64) NULL
);

CREATE TABLE dbo.tblArtikli (
    ART_SIFRA nvarchar(13) NOT NULL PRIMARY KEY,
    ART_NAZIV nvarchar(64) NULL,
    ART_JM nvarchar(8) NULL,
    ART_VRSTA nvarchar(4) NULL,
    ART_KATBR nvarchar(13) NULL,
    ART_GRUPA smallint NULL,
    ART_PROIZVID nvarchar(13) NULL,
    ART_UVOZNIK nvarchar(13) NULL,
    ART_NAZIV2 nvarchar(512) NULL,
    ART_TEKDOK nvarchar(64) NULL
);
