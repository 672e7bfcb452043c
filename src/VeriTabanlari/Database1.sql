-- VeriTabanlari\Database1.sdf: schema (SQLite, read through the SQL CE stand-in in stubs/SqlServerCe).
-- Columns in the TableAdapters' mapping order; nvarchar -> text compared case-insensitively (COLLATE NOCASE),
-- datetime -> kept as 'yyyy-MM-dd HH:mm:ss' text. The build runs this script when the .sdf file is absent.
-- No seed rows: nothing in this database is read before the program writes it.

CREATE TABLE IslemGecmisiOgrenciYeni (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    IslemTuru nvarchar(35) COLLATE NOCASE,
    IslemTarihi datetime,
    IslemSaati nvarchar(100) COLLATE NOCASE,
    Aciklama nvarchar(100) COLLATE NOCASE,
    Kullanici nvarchar(100) COLLATE NOCASE
);

CREATE TABLE IslemGecmisiOgretmenYeni (
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(20) COLLATE NOCASE,
    IslemTuru nvarchar(35) COLLATE NOCASE,
    IslemTarihi datetime,
    IslemSaati nvarchar(100) COLLATE NOCASE,
    Aciklama nvarchar(100) COLLATE NOCASE,
    Kullanici nvarchar(100) COLLATE NOCASE
);

CREATE TABLE SilinenOgrenciler (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    Sinifi nvarchar(15) COLLATE NOCASE
);

CREATE TABLE SilinenOgretmenler (
    OgretmenKodu nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(20) COLLATE NOCASE,
    Bransi nvarchar(25) COLLATE NOCASE,
    SilinmeTarihi datetime
);

CREATE TABLE UcretHatirlaBirebir (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    OgrenciUcreti nvarchar(100) COLLATE NOCASE,
    OgretmenUcreti nvarchar(100) COLLATE NOCASE,
    Ders nvarchar(25) COLLATE NOCASE
);

CREATE TABLE UcretHatirlaGrup (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    OgrenciAd nvarchar(100) COLLATE NOCASE,
    OgrenciSoyad nvarchar(100) COLLATE NOCASE,
    Sinifi nvarchar(100) COLLATE NOCASE,
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    OgretmenAd nvarchar(100) COLLATE NOCASE,
    OgretmenSoyad nvarchar(100) COLLATE NOCASE,
    Bransi nvarchar(25) COLLATE NOCASE,
    Ucret nvarchar(100) COLLATE NOCASE
);

CREATE TABLE UcretHatirlaGrupOgretmen (
    GrupKodu nvarchar(27) COLLATE NOCASE,
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    Ucret nvarchar(100) COLLATE NOCASE,
    DersAdi nvarchar(25) COLLATE NOCASE
);

CREATE TABLE YanBranslar (
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    YanBransi nvarchar(25) COLLATE NOCASE
);
