-- VeriTabanlari\Database2.sdf: schema and seed rows (SQLite, read through the SQL CE stand-in in stubs/SqlServerCe).
-- Columns in the TableAdapters' mapping order; nvarchar -> text compared case-insensitively (COLLATE NOCASE).
-- The build runs this script when the .sdf file is absent.

CREATE TABLE Bilgiler (
    BilgiKodu int,
    Bilgi nvarchar(100) COLLATE NOCASE
);

CREATE TABLE BilgiSon (
    BilgiKodu int,
    Bilgi nvarchar(100) COLLATE NOCASE
);

CREATE TABLE Branslar (
    Brans nvarchar(25) COLLATE NOCASE
);

CREATE TABLE DersKapatmaSinif (
    PlanAdi nvarchar(40) COLLATE NOCASE,
    m1m nvarchar(1) COLLATE NOCASE, m2m nvarchar(1) COLLATE NOCASE, m3m nvarchar(1) COLLATE NOCASE, m4m nvarchar(1) COLLATE NOCASE, m5m nvarchar(1) COLLATE NOCASE, m6m nvarchar(1) COLLATE NOCASE, m7m nvarchar(1) COLLATE NOCASE,
    m8m nvarchar(1) COLLATE NOCASE, m9m nvarchar(1) COLLATE NOCASE, m10m nvarchar(1) COLLATE NOCASE, m11m nvarchar(1) COLLATE NOCASE, m12m nvarchar(1) COLLATE NOCASE, m13m nvarchar(1) COLLATE NOCASE, m14m nvarchar(1) COLLATE NOCASE,
    m15m nvarchar(1) COLLATE NOCASE, m16m nvarchar(1) COLLATE NOCASE, m17m nvarchar(1) COLLATE NOCASE, m18m nvarchar(1) COLLATE NOCASE, m19m nvarchar(1) COLLATE NOCASE, m20m nvarchar(1) COLLATE NOCASE, m21m nvarchar(1) COLLATE NOCASE,
    m22m nvarchar(1) COLLATE NOCASE, m23m nvarchar(1) COLLATE NOCASE, m24m nvarchar(1) COLLATE NOCASE, m25m nvarchar(1) COLLATE NOCASE, m26m nvarchar(1) COLLATE NOCASE, m27m nvarchar(1) COLLATE NOCASE, m28m nvarchar(1) COLLATE NOCASE,
    m29m nvarchar(1) COLLATE NOCASE, m30m nvarchar(1) COLLATE NOCASE, m31m nvarchar(1) COLLATE NOCASE, m32m nvarchar(1) COLLATE NOCASE, m33m nvarchar(1) COLLATE NOCASE, m34m nvarchar(1) COLLATE NOCASE, m35m nvarchar(1) COLLATE NOCASE,
    m36m nvarchar(1) COLLATE NOCASE, m37m nvarchar(1) COLLATE NOCASE, m38m nvarchar(1) COLLATE NOCASE, m39m nvarchar(1) COLLATE NOCASE, m40m nvarchar(1) COLLATE NOCASE, m41m nvarchar(1) COLLATE NOCASE, m42m nvarchar(1) COLLATE NOCASE,
    m43m nvarchar(1) COLLATE NOCASE, m44m nvarchar(1) COLLATE NOCASE, m45m nvarchar(1) COLLATE NOCASE, m46m nvarchar(1) COLLATE NOCASE, m47m nvarchar(1) COLLATE NOCASE, m48m nvarchar(1) COLLATE NOCASE, m49m nvarchar(1) COLLATE NOCASE,
    m50m nvarchar(1) COLLATE NOCASE, m51m nvarchar(1) COLLATE NOCASE, m52m nvarchar(1) COLLATE NOCASE, m53m nvarchar(1) COLLATE NOCASE, m54m nvarchar(1) COLLATE NOCASE, m55m nvarchar(1) COLLATE NOCASE, m56m nvarchar(1) COLLATE NOCASE,
    m57m nvarchar(1) COLLATE NOCASE, m58m nvarchar(1) COLLATE NOCASE, m59m nvarchar(1) COLLATE NOCASE, m60m nvarchar(1) COLLATE NOCASE, m61m nvarchar(1) COLLATE NOCASE, m62m nvarchar(1) COLLATE NOCASE, m63m nvarchar(1) COLLATE NOCASE,
    m64m nvarchar(1) COLLATE NOCASE, m65m nvarchar(1) COLLATE NOCASE, m66m nvarchar(1) COLLATE NOCASE, m67m nvarchar(1) COLLATE NOCASE, m68m nvarchar(1) COLLATE NOCASE, m69m nvarchar(1) COLLATE NOCASE, m70m nvarchar(1) COLLATE NOCASE,
    m71m nvarchar(1) COLLATE NOCASE, m72m nvarchar(1) COLLATE NOCASE, m73m nvarchar(1) COLLATE NOCASE, m74m nvarchar(1) COLLATE NOCASE, m75m nvarchar(1) COLLATE NOCASE, m76m nvarchar(1) COLLATE NOCASE, m77m nvarchar(1) COLLATE NOCASE,
    m78m nvarchar(1) COLLATE NOCASE, m79m nvarchar(1) COLLATE NOCASE, m80m nvarchar(1) COLLATE NOCASE, m81m nvarchar(1) COLLATE NOCASE, m82m nvarchar(1) COLLATE NOCASE, m83m nvarchar(1) COLLATE NOCASE, m84m nvarchar(1) COLLATE NOCASE,
    m85m nvarchar(1) COLLATE NOCASE, m86m nvarchar(1) COLLATE NOCASE, m87m nvarchar(1) COLLATE NOCASE, m88m nvarchar(1) COLLATE NOCASE, m89m nvarchar(1) COLLATE NOCASE, m90m nvarchar(1) COLLATE NOCASE, m91m nvarchar(1) COLLATE NOCASE,
    m92m nvarchar(1) COLLATE NOCASE, m93m nvarchar(1) COLLATE NOCASE, m94m nvarchar(1) COLLATE NOCASE, m95m nvarchar(1) COLLATE NOCASE, m96m nvarchar(1) COLLATE NOCASE, m97m nvarchar(1) COLLATE NOCASE, m98m nvarchar(1) COLLATE NOCASE,
    m99m nvarchar(1) COLLATE NOCASE, m100m nvarchar(1) COLLATE NOCASE, m101m nvarchar(1) COLLATE NOCASE, m102m nvarchar(1) COLLATE NOCASE, m103m nvarchar(1) COLLATE NOCASE, m104m nvarchar(1) COLLATE NOCASE, m105m nvarchar(1) COLLATE NOCASE,
    m106m nvarchar(1) COLLATE NOCASE, m107m nvarchar(1) COLLATE NOCASE, m108m nvarchar(1) COLLATE NOCASE, m109m nvarchar(1) COLLATE NOCASE, m110m nvarchar(1) COLLATE NOCASE, m111m nvarchar(1) COLLATE NOCASE, m112m nvarchar(1) COLLATE NOCASE,
    m113m nvarchar(1) COLLATE NOCASE, m114m nvarchar(1) COLLATE NOCASE, m115m nvarchar(1) COLLATE NOCASE, m116m nvarchar(1) COLLATE NOCASE, m117m nvarchar(1) COLLATE NOCASE, m118m nvarchar(1) COLLATE NOCASE, m119m nvarchar(1) COLLATE NOCASE,
    m120m nvarchar(1) COLLATE NOCASE, m121m nvarchar(1) COLLATE NOCASE, m122m nvarchar(1) COLLATE NOCASE, m123m nvarchar(1) COLLATE NOCASE, m124m nvarchar(1) COLLATE NOCASE, m125m nvarchar(1) COLLATE NOCASE, m126m nvarchar(1) COLLATE NOCASE,
    m127m nvarchar(1) COLLATE NOCASE, m128m nvarchar(1) COLLATE NOCASE, m129m nvarchar(1) COLLATE NOCASE, m130m nvarchar(1) COLLATE NOCASE, m131m nvarchar(1) COLLATE NOCASE, m132m nvarchar(1) COLLATE NOCASE, m133m nvarchar(1) COLLATE NOCASE,
    m134m nvarchar(1) COLLATE NOCASE, m135m nvarchar(1) COLLATE NOCASE, m136m nvarchar(1) COLLATE NOCASE, m137m nvarchar(1) COLLATE NOCASE, m138m nvarchar(1) COLLATE NOCASE, m139m nvarchar(1) COLLATE NOCASE, m140m nvarchar(1) COLLATE NOCASE
);

CREATE TABLE Derslikler (
    Derslikler nvarchar(35) COLLATE NOCASE
);

CREATE TABLE DigerGelirTurleri (
    GelirTuru nvarchar(30) COLLATE NOCASE
);

CREATE TABLE DigerGiderTurleri (
    GiderTuru nvarchar(30) COLLATE NOCASE
);

CREATE TABLE Konular (
    Konu nvarchar(100) COLLATE NOCASE,
    KisaForm nvarchar(100) COLLATE NOCASE
);

CREATE TABLE Kullanicilar (
    KullaniciAdi nvarchar(30) COLLATE NOCASE,
    Sifresi nvarchar(20) COLLATE NOCASE
);

CREATE TABLE OgrenciSiniflari (
    OgrenciSinif nvarchar(15) COLLATE NOCASE
);

CREATE TABLE Yetkiler (
    KullaniciAdi nvarchar(30) COLLATE NOCASE,
    YetkiKodu int
);

-- Settings read by row index (BilgiKodu = row + 1): 1-2 header lines, 4-5 logo size, 6 school year,
-- 8 accounting mode, 9-11 SMS user/password/sender with their first-run markers, 12 SMS account number.
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (1, 'Egitim Kurumu');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (2, 'Etut Merkezi');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (3, '');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (4, '100');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (5, '100');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (6, '2026-2027');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (7, '');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (8, 'Muh1');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (9, 'kadiilkgiris');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (10, 'sifreilkgiris');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (11, 'gadiilkgrs');
INSERT INTO Bilgiler (BilgiKodu, Bilgi) VALUES (12, '0');

-- The administrator skips every permission check.
INSERT INTO Kullanicilar (KullaniciAdi, Sifresi) VALUES ('Yonetici', 'PAROLA');

-- The lists a screen refuses to work without (the last item of each can't be deleted).
INSERT INTO Branslar (Brans) VALUES ('Matematik');
INSERT INTO OgrenciSiniflari (OgrenciSinif) VALUES ('9. Sinif');
INSERT INTO Derslikler (Derslikler) VALUES ('Derslik 1');
INSERT INTO DigerGelirTurleri (GelirTuru) VALUES ('Kitap Satisi');
INSERT INTO DigerGiderTurleri (GiderTuru) VALUES ('Kira');
