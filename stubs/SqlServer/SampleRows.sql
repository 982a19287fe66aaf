-- Sample rows for the SQL Server stand-in: one company and a handful of articles.
INSERT INTO dbo.typMojaFirma (F_FIRMAIME) VALUES ('Mile Nor d.o.o.');

INSERT INTO dbo.tblArtikli (ART_SIFRA, ART_NAZIV, ART_JM, ART_VRSTA, ART_KATBR, ART_GRUPA, ART_PROIZVID, ART_UVOZNIK, ART_NAZIV2, ART_TEKDOK) VALUES
    ('1000001', 'Filter ulja', 'kom', 'R', 'OC 90', 1, 'KNECHT', 'AUTODIJ', 'Filter ulja Knecht OC 90', 'OC90'),
    ('1000002', 'Filter zraka', 'kom', 'R', 'C 2029', 1, 'MANN', 'AUTODIJ', 'Filter zraka Mann C 2029', 'C2029'),
    ('1000003', 'Pločice kočnice prednje', 'set', 'R', '0 986 424 217', 2, 'BOSCH', NULL, 'Kočione pločice Bosch', '0986424217'),
    ('1000004', 'Svjećica', 'kom', 'R', 'BKR6E', 3, 'NGK', 'AUTODIJ', NULL, NULL),
    ('1000005', 'Ulje motorno 5W-40', 'l', 'T', 'EDGE 5W40', NULL, 'CASTROL', NULL, 'Castrol Edge 5W-40', NULL);
