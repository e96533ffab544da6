-- Schema of the program's own database (Tampon\Asistan.MDB, a SQLite file under its old name).
-- VeriTabani.Baglan runs this script when the file is absent. The forms read KurumBilgi and
-- Eokul_Bilgi at row 0, so each starts with its one row: the school's details empty, and the
-- e-Okul login "yok" ("none"), which the forms treat as not entered yet.

CREATE TABLE KurumBilgi (KurumAdi TEXT, MailAdresi TEXT, MailSifre TEXT, SMTPAdi TEXT, vt_yolu TEXT, Ilcesi TEXT, Muduru TEXT);
INSERT INTO KurumBilgi VALUES ('', '', '', '', '', '', '');

CREATE TABLE Eokul_Bilgi (kullanici_adi TEXT, sifre TEXT);
INSERT INTO Eokul_Bilgi VALUES ('yok', 'yok');

CREATE TABLE OgretmenMailBilgi (Indexi INTEGER, Kodu TEXT, Adi TEXT, MailAdresi TEXT);
CREATE TABLE kulupler (kulup_kodu TEXT, kulup_adi TEXT);
CREATE TABLE nobet_yerleri (nobet_yeri_kodu TEXT, nobet_yeri TEXT);
CREATE TABLE siniflar (sinif_kodu TEXT, sinif_adi TEXT);
CREATE TABLE ogretmen_bilgi (kayit_kodu TEXT, ogretmen TEXT, sinif_ogretmenligi TEXT, kulubu TEXT, nobet_gunu TEXT, nobet_yeri TEXT, nobet_dagilimi TEXT);
CREATE TABLE kurulum_bilgi (kod TEXT, bilgi TEXT);

CREATE TABLE Eokul_Ders_Adlari (Dersin_Adi TEXT);
CREATE TABLE Eokul_Ders_Adlari_ILK (Dersin_Adi TEXT);
CREATE TABLE Eokul_Ders_Adlari_ORTA (Dersin_Adi TEXT);

CREATE TABLE Eslestirme_Ders (EOkul_Ders_Adi TEXT, Kasif_Ders_Kisa_Adi TEXT);
CREATE TABLE Eslestirme_Ders_ILK (EOkul_Ders_Adi TEXT, Kasif_Ders_Kisa_Adi TEXT);
CREATE TABLE Eslestirme_Ders_ORTA (EOkul_Ders_Adi TEXT, Kasif_Ders_Kisa_Adi TEXT);

CREATE TABLE Eslestirme_Sinif (EOkulSinifAdi TEXT, KasifSinifAdi TEXT);
CREATE TABLE Eslestirme_Sinif_ILK (EOkulSinifAdi TEXT, KasifSinifAdi TEXT);
CREATE TABLE Eslestirme_Sinif_ORTA (EOkulSinifAdi TEXT, KasifSinifAdi TEXT);
