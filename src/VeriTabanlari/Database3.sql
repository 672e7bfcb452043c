-- VeriTabanlari\Database3.sdf: schema and seed rows (SQLite, read through the SQL CE stand-in in stubs/SqlServerCe).
-- Columns in the TableAdapters' mapping order; nvarchar -> text compared case-insensitively (COLLATE NOCASE),
-- datetime -> kept as 'yyyy-MM-dd HH:mm:ss' text. The build runs this script when the .sdf file is absent.

CREATE TABLE DanismanRapor (
    OgrenciNumara nvarchar(15) COLLATE NOCASE,
    OgrenciAdi nvarchar(20) COLLATE NOCASE,
    OgrenciSoyadi nvarchar(25) COLLATE NOCASE,
    Sinifi nvarchar(15) COLLATE NOCASE,
    OgretmenNumara nvarchar(15) COLLATE NOCASE,
    OgretmenAdi nvarchar(100) COLLATE NOCASE,
    OgretmenSoyadi nvarchar(100) COLLATE NOCASE,
    Bransi nvarchar(100) COLLATE NOCASE,
    KonuDusunce nvarchar(800) COLLATE NOCASE,
    Odev nvarchar(800) COLLATE NOCASE,
    BaslangicSaat nvarchar(5) COLLATE NOCASE,
    BitisSaat nvarchar(5) COLLATE NOCASE,
    Tarihi datetime
);

CREATE TABLE DersKapatma (
    OgretmenKodu nvarchar(15) COLLATE NOCASE,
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

CREATE TABLE DersKapatmaOgr (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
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

CREATE TABLE Dersler (
    DersTarihi datetime,
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    OgrenciAdi nvarchar(20) COLLATE NOCASE,
    OgrenciSoyadi nvarchar(25) COLLATE NOCASE,
    OgretmenAdi nvarchar(20) COLLATE NOCASE,
    OgretmenSoyadi nvarchar(25) COLLATE NOCASE,
    Konu nvarchar(75) COLLATE NOCASE,
    DersNo int,
    DersSaati nvarchar(100) COLLATE NOCASE,
    OgrencininSinifi nvarchar(20) COLLATE NOCASE,
    DersinSinifi nvarchar(20) COLLATE NOCASE,
    Yoklama nvarchar(7) COLLATE NOCASE,
    DersinAdi nvarchar(25) COLLATE NOCASE
);

CREATE TABLE DigerGelirler (
    GelirTarihi datetime,
    GelirTutari nvarchar(15) COLLATE NOCASE,
    Aciklama nvarchar(100) COLLATE NOCASE,
    PesinKart nvarchar(11) COLLATE NOCASE,
    GelirTuru nvarchar(30) COLLATE NOCASE,
    KayitKodu nvarchar(50) COLLATE NOCASE
);

CREATE TABLE DigerGiderler (
    KayitKodu nvarchar(50) COLLATE NOCASE,
    GiderTuru nvarchar(30) COLLATE NOCASE,
    Aciklamasi nvarchar(30) COLLATE NOCASE,
    GiderTarihi datetime,
    Tutari nvarchar(15) COLLATE NOCASE
);

CREATE TABLE Gonderim_Gecmisi (
    gecmis_kodu nvarchar(50) COLLATE NOCASE,
    gonderim_tarihi datetime,
    gonderim_saati nvarchar(100) COLLATE NOCASE,
    gonderim_grubu nvarchar(100) COLLATE NOCASE,
    sms_id nvarchar(100) COLLATE NOCASE,
    kisi_sayisi int
);

CREATE TABLE GrupAtama (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    OgrenciAdi nvarchar(20) COLLATE NOCASE,
    OgrenciSoyadi nvarchar(25) COLLATE NOCASE,
    GrupAdi nvarchar(30) COLLATE NOCASE,
    GrupKodu nvarchar(27) COLLATE NOCASE
);

CREATE TABLE GrupBirebirGeciciDers (
    Tarih datetime,
    DersSaati nvarchar(100) COLLATE NOCASE,
    DersinAdi nvarchar(100) COLLATE NOCASE,
    Konu nvarchar(100) COLLATE NOCASE,
    OgretmenAdi nvarchar(100) COLLATE NOCASE,
    OgretmenSoyadi nvarchar(100) COLLATE NOCASE,
    Yoklama nvarchar(100) COLLATE NOCASE,
    OgrenciAdi nvarchar(100) COLLATE NOCASE,
    OgrenciSoyadi nvarchar(100) COLLATE NOCASE,
    Sinifi nvarchar(100) COLLATE NOCASE,
    Derslik nvarchar(100) COLLATE NOCASE,
    YedekSutun nvarchar(100) COLLATE NOCASE
);

CREATE TABLE GrupDers (
    DersKodu nvarchar(27) COLLATE NOCASE,
    Tarih datetime,
    Saat nvarchar(100) COLLATE NOCASE,
    DersNo int,
    DersAdi nvarchar(25) COLLATE NOCASE,
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    OgrenciAdi nvarchar(20) COLLATE NOCASE,
    OgrenciSoyadi nvarchar(25) COLLATE NOCASE,
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    OgretmenAdi nvarchar(20) COLLATE NOCASE,
    OgretmenSoyadi nvarchar(20) COLLATE NOCASE,
    GrupAdi nvarchar(30) COLLATE NOCASE,
    GrupKodu nvarchar(27) COLLATE NOCASE,
    Konu nvarchar(30) COLLATE NOCASE,
    Yoklama nvarchar(7) COLLATE NOCASE,
    derslik nvarchar(35) COLLATE NOCASE
);

CREATE TABLE GrupDersOgrenci (
    DersKodu nvarchar(27) COLLATE NOCASE,
    Tarih datetime,
    Saat nvarchar(100) COLLATE NOCASE,
    DersNo int,
    DersAdi nvarchar(25) COLLATE NOCASE,
    GrupAdi nvarchar(100) COLLATE NOCASE,
    GrupKodu nvarchar(100) COLLATE NOCASE,
    Borcu nvarchar(15) COLLATE NOCASE,
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    Konu nvarchar(30) COLLATE NOCASE,
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    OgretmenAd nvarchar(20) COLLATE NOCASE,
    OgretmenSoyad nvarchar(20) COLLATE NOCASE,
    Yoklama nvarchar(7) COLLATE NOCASE
);

CREATE TABLE GrupDersOgretmen (
    DersKodu nvarchar(27) COLLATE NOCASE,
    Tarih datetime,
    Saat nvarchar(100) COLLATE NOCASE,
    DersNo int,
    DersAdi nvarchar(25) COLLATE NOCASE,
    GrupAdi nvarchar(30) COLLATE NOCASE,
    GrupKodu nvarchar(27) COLLATE NOCASE,
    Alacagi nvarchar(15) COLLATE NOCASE,
    OgretmenKodu nvarchar(15) COLLATE NOCASE,
    OgretmenAd nvarchar(20) COLLATE NOCASE,
    OgretmenSoyad nvarchar(20) COLLATE NOCASE,
    Konu nvarchar(30) COLLATE NOCASE
);

CREATE TABLE GrupGecici (
    Tarih datetime,
    DersSaati nvarchar(100) COLLATE NOCASE,
    DersinAdi nvarchar(100) COLLATE NOCASE,
    Konu nvarchar(100) COLLATE NOCASE,
    OgretmenAdi nvarchar(100) COLLATE NOCASE,
    OgretmenSoyadi nvarchar(100) COLLATE NOCASE,
    Yoklama nvarchar(100) COLLATE NOCASE,
    OgrenciAdi nvarchar(100) COLLATE NOCASE,
    OgrenciSoyadi nvarchar(100) COLLATE NOCASE,
    Sinifi nvarchar(100) COLLATE NOCASE,
    Derslik nvarchar(100) COLLATE NOCASE,
    YedekSutun nvarchar(100) COLLATE NOCASE
);

CREATE TABLE Gruplar (
    GrupAdi nvarchar(30) COLLATE NOCASE,
    GrupKodu nvarchar(27) COLLATE NOCASE
);

CREATE TABLE IslemGecmisiOgrenci (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(100) COLLATE NOCASE,
    Soyadi nvarchar(100) COLLATE NOCASE,
    IslemTuru nvarchar(35) COLLATE NOCASE,
    IslemTarihi datetime,
    IslemSaati nvarchar(100) COLLATE NOCASE,
    Aciklama nvarchar(100) COLLATE NOCASE,
    Kullanici nvarchar(100) COLLATE NOCASE
);

CREATE TABLE IslemGecmisiOgretmen (
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(100) COLLATE NOCASE,
    Soyadi nvarchar(100) COLLATE NOCASE,
    IslemTuru nvarchar(35) COLLATE NOCASE,
    IslemTarihi datetime,
    IslemSaati nvarchar(100) COLLATE NOCASE,
    Aciklama nvarchar(100) COLLATE NOCASE,
    Kullanici nvarchar(100) COLLATE NOCASE
);

CREATE TABLE MuhDersOgrenci (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    OgretmenAd nvarchar(20) COLLATE NOCASE,
    OgretmenSoyad nvarchar(20) COLLATE NOCASE,
    DersTarihi datetime,
    DersNo int,
    Konusu nvarchar(75) COLLATE NOCASE,
    Borcu nvarchar(15) COLLATE NOCASE,
    Yoklama nvarchar(7) COLLATE NOCASE,
    DersinAdi nvarchar(25) COLLATE NOCASE,
    OdemeTuru nvarchar(100) COLLATE NOCASE
);

CREATE TABLE MuhDersOgretmen (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    OgrenciAd nvarchar(20) COLLATE NOCASE,
    OgrenciSoyad nvarchar(25) COLLATE NOCASE,
    DersTarihi datetime,
    DersNo int,
    Konusu nvarchar(75) COLLATE NOCASE,
    Alacagi nvarchar(15) COLLATE NOCASE,
    Yoklama nvarchar(7) COLLATE NOCASE,
    OgrenciSinifi nvarchar(25) COLLATE NOCASE
);

CREATE TABLE MuhMakbuzTakip (
    Ogretmen int,
    Ogrenci int
);

CREATE TABLE MuhOgrenciDetay (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    Sinifi nvarchar(15) COLLATE NOCASE,
    DogumTarihi datetime,
    AnneAdi nvarchar(40) COLLATE NOCASE,
    BabaAdi nvarchar(40) COLLATE NOCASE,
    EvTelefonu nvarchar(13) COLLATE NOCASE,
    OgrenciCep nvarchar(13) COLLATE NOCASE,
    VeliCep nvarchar(13) COLLATE NOCASE,
    Adres nvarchar(150) COLLATE NOCASE,
    Notumuz nvarchar(150) COLLATE NOCASE,
    OgrenciTC nvarchar(13) COLLATE NOCASE,
    AnneTC nvarchar(13) COLLATE NOCASE,
    BabaTC nvarchar(13) COLLATE NOCASE,
    Eposta nvarchar(60) COLLATE NOCASE,
    VeliCepiki nvarchar(50) COLLATE NOCASE,
    Eposta2 nvarchar(60) COLLATE NOCASE,
    AnneMeslek nvarchar(40) COLLATE NOCASE,
    BabaMeslek nvarchar(40) COLLATE NOCASE
);

CREATE TABLE MuhOgrenciOdeme (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    OdemeTarihi datetime,
    OdemeTutari nvarchar(15) COLLATE NOCASE,
    MakbuzNo int,
    OdemeyiYapan nvarchar(100) COLLATE NOCASE,
    OdemeyiAlan nvarchar(100) COLLATE NOCASE,
    Notu nvarchar(100) COLLATE NOCASE,
    PesinKart nvarchar(11) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    Sinifi nvarchar(15) COLLATE NOCASE
);

CREATE TABLE MuhOgretmenOdeme (
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    OdemeTarihi datetime,
    OdemeTutari nvarchar(15) COLLATE NOCASE,
    MakbuzNo int,
    OdemeyiYapan nvarchar(100) COLLATE NOCASE,
    OdemeyiAlan nvarchar(100) COLLATE NOCASE,
    Notu nvarchar(55) COLLATE NOCASE
);

CREATE TABLE MuhOgretmenUcretleri (
    OgretmenNo nvarchar(15) COLLATE NOCASE,
    KurumaGelen nvarchar(15) COLLATE NOCASE,
    OgretmeneVerilecek nvarchar(15) COLLATE NOCASE,
    GRPKurumaGelen nvarchar(15) COLLATE NOCASE,
    GRPOgretmeneVerilecek nvarchar(15) COLLATE NOCASE
);

CREATE TABLE Notlar (
    Tur nvarchar(1) COLLATE NOCASE,
    Numarasi nvarchar(15) COLLATE NOCASE,
    Tarih datetime,
    SiraNo int,
    Notu nvarchar(100) COLLATE NOCASE,
    Ekbilgi nvarchar(100) COLLATE NOCASE
);

CREATE TABLE Ogrenciler (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    Sinifi nvarchar(15) COLLATE NOCASE,
    DersHakki int,
    CezaBaslangic datetime,
    CezaBitis datetime,
    AldigiDers int,
    IleriTarihDersSiniri int,
    OdemeTuru nvarchar(1) COLLATE NOCASE,
    TaksitPlaniVarmi nvarchar(100) COLLATE NOCASE,
    KayitTarihi datetime,
    GrupHakki int
);

CREATE TABLE Ogretmenler (
    OgretmenKodu nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(20) COLLATE NOCASE,
    Bransi nvarchar(25) COLLATE NOCASE,
    VerdigiDers int
);

CREATE TABLE OgretmenTel (
    Kod nvarchar(15) COLLATE NOCASE,
    Telno nvarchar(13) COLLATE NOCASE,
    AdiSoyadi nvarchar(45) COLLATE NOCASE
);

CREATE TABLE Saatler (
    DersSayisi int,
    Ders1 nvarchar(10) COLLATE NOCASE,
    Ders2 nvarchar(10) COLLATE NOCASE,
    Ders3 nvarchar(10) COLLATE NOCASE,
    Ders4 nvarchar(10) COLLATE NOCASE,
    Ders5 nvarchar(10) COLLATE NOCASE,
    Ders6 nvarchar(10) COLLATE NOCASE,
    Ders7 nvarchar(10) COLLATE NOCASE,
    Ders8 nvarchar(10) COLLATE NOCASE,
    Ders9 nvarchar(10) COLLATE NOCASE,
    Ders10 nvarchar(10) COLLATE NOCASE,
    Ders11 nvarchar(10) COLLATE NOCASE,
    Ders12 nvarchar(10) COLLATE NOCASE,
    Ders13 nvarchar(10) COLLATE NOCASE,
    Ders14 nvarchar(10) COLLATE NOCASE,
    Ders15 nvarchar(10) COLLATE NOCASE,
    Ders16 nvarchar(10) COLLATE NOCASE,
    Ders17 nvarchar(10) COLLATE NOCASE,
    Ders18 nvarchar(10) COLLATE NOCASE,
    Ders19 nvarchar(10) COLLATE NOCASE,
    Ders20 nvarchar(10) COLLATE NOCASE,
    Gun nvarchar(2) COLLATE NOCASE
);

CREATE TABLE SonOgretmenNo (
    SonOgretmenNosu int
);

CREATE TABLE TaksitKalanBorclar (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    Sinifi nvarchar(15) COLLATE NOCASE,
    ToplamBorc nvarchar(15) COLLATE NOCASE,
    ToplamOdeme nvarchar(15) COLLATE NOCASE,
    KalanBorc nvarchar(15) COLLATE NOCASE,
    PlanAdi nvarchar(40) COLLATE NOCASE
);

CREATE TABLE TaksitOdemeleri (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    Sinifi nvarchar(15) COLLATE NOCASE,
    OdemeTarihi datetime,
    OdemeTutari nvarchar(100) COLLATE NOCASE,
    MakbuzNo int,
    OdemeyiYapan nvarchar(100) COLLATE NOCASE,
    OdemeyiAlan nvarchar(100) COLLATE NOCASE,
    Aciklama nvarchar(100) COLLATE NOCASE,
    PlanAdi nvarchar(40) COLLATE NOCASE,
    PesinKart nvarchar(11) COLLATE NOCASE
);

CREATE TABLE TaksitPlanlari (
    OgrenciNo nvarchar(15) COLLATE NOCASE,
    Adi nvarchar(20) COLLATE NOCASE,
    Soyadi nvarchar(25) COLLATE NOCASE,
    Sinifi nvarchar(15) COLLATE NOCASE,
    VadeTarihi datetime,
    VadeTutari nvarchar(100) COLLATE NOCASE,
    ToplamTutar nvarchar(100) COLLATE NOCASE,
    Aciklama nvarchar(100) COLLATE NOCASE,
    PlanAdi nvarchar(40) COLLATE NOCASE
);

-- Lesson hours: weekday row 'hi' first, weekend row 'hs' second, the same lesson count in both.
INSERT INTO Saatler (DersSayisi, Ders1, Ders2, Ders3, Ders4, Ders5, Ders6, Ders7, Ders8, Ders9, Ders10, Ders11, Ders12, Ders13, Ders14, Ders15, Ders16, Ders17, Ders18, Ders19, Ders20, Gun)
    VALUES (8, '09:00', '10:00', '11:00', '12:00', '13:00', '14:00', '15:00', '16:00', '', '', '', '', '', '', '', '', '', '', '', '', 'hi');
INSERT INTO Saatler (DersSayisi, Ders1, Ders2, Ders3, Ders4, Ders5, Ders6, Ders7, Ders8, Ders9, Ders10, Ders11, Ders12, Ders13, Ders14, Ders15, Ders16, Ders17, Ders18, Ders19, Ders20, Gun)
    VALUES (8, '09:00', '10:00', '11:00', '12:00', '13:00', '14:00', '15:00', '16:00', '', '', '', '', '', '', '', '', '', '', '', '', 'hs');

-- The last teacher number given out and the receipt counters.
INSERT INTO SonOgretmenNo (SonOgretmenNosu) VALUES (0);
INSERT INTO MuhMakbuzTakip (Ogretmen, Ogrenci) VALUES (0, 0);
