-- AlneTec database: the tables that the program's SQL reads and writes, and a small seed.
-- Passwords are stored as the program hashes them (MD5, Base64, SHA1, Base64); every seeded user's password is 1234.
DROP DATABASE IF EXISTS alnetec;
CREATE DATABASE alnetec CHARACTER SET utf8mb4 COLLATE utf8mb4_turkish_ci;
CREATE USER IF NOT EXISTS 'alnetec'@'localhost' IDENTIFIED BY 'alnetec';
GRANT ALL PRIVILEGES ON alnetec.* TO 'alnetec'@'localhost';
USE alnetec;

CREATE TABLE statu (
  id INT AUTO_INCREMENT PRIMARY KEY,
  departkodu INT NOT NULL,
  statukodu INT NOT NULL,
  name VARCHAR(50) NOT NULL
);

CREATE TABLE kullanici (
  id INT AUTO_INCREMENT PRIMARY KEY,
  tc VARCHAR(11) NOT NULL UNIQUE,
  sifre VARCHAR(50) NOT NULL,
  adi VARCHAR(50), soyadi VARCHAR(50), adisoyadi VARCHAR(100), dogumyili VARCHAR(4),
  telefon VARCHAR(20), web VARCHAR(100), email VARCHAR(100), onayemail VARCHAR(50) DEFAULT '-1',
  statu VARCHAR(50), statukodu INT, statukonum VARCHAR(50),
  soru VARCHAR(100), yanit VARCHAR(100), resim VARCHAR(100),
  son_giris VARCHAR(50), ipadresi VARCHAR(50)
);

CREATE TABLE müsteribilgi (
  id INT AUTO_INCREMENT PRIMARY KEY,
  per_id INT NOT NULL,
  takip_id INT NOT NULL,
  firma VARCHAR(100), sektor VARCHAR(50), telefon VARCHAR(20), adres VARCHAR(200), mail VARCHAR(100),
  paket VARCHAR(50), ilan VARCHAR(100), promosyon VARCHAR(50), temsilci VARCHAR(100), dipnot VARCHAR(500),
  temsil_tc VARCHAR(11), kayit_tarih VARCHAR(10), kayit_saat VARCHAR(8)
);

CREATE TABLE mesaj (
  id INT AUTO_INCREMENT PRIMARY KEY,
  gonderen_id INT NOT NULL,
  alici_id INT NOT NULL,
  mesaj VARCHAR(500) NOT NULL,
  tarih VARCHAR(50) NOT NULL,
  okundu TINYINT NOT NULL DEFAULT 0
);

INSERT INTO statu (departkodu, statukodu, name) VALUES
  (400, 401, 'Genel Müdür'), (400, 402, 'Müdür Yardımcısı'),
  (100, 101, 'Satış Müdürü'), (100, 102, 'Satış Temsilcisi'),
  (200, 201, 'Muhasebe Müdürü'), (200, 202, 'Muhasebeci'),
  (300, 301, 'Ar-Ge Müdürü'), (300, 302, 'Yazılım Uzmanı');

INSERT INTO kullanici (tc, sifre, adi, soyadi, adisoyadi, dogumyili, telefon, web, email, statu, statukodu, statukonum, soru, yanit, resim, son_giris, ipadresi) VALUES
  ('11111111111', 'mChyLEW1mtntAxABrzkfb7mHc0I=', 'Ahmet', 'Yılmaz', 'Ahmet Yılmaz', '1975', '05321112233', 'www.alnetec.example', 'ahmet@alnetec.example', 'Yönetim', 401, 'Genel Müdür', 'En sevdiğiniz canlı', 'kedi', 'personel.jpg', '01.12.2026 09:00:00', '127.0.0.1'),
  ('22222222222', 'mChyLEW1mtntAxABrzkfb7mHc0I=', 'Ayşe', 'Demir', 'Ayşe Demir', '1988', '05334445566', 'www.alnetec.example', 'ayse@alnetec.example', 'Satış', 102, 'Satış Temsilcisi', 'Annenizin dogum yeri', 'İzmir', 'personel.jpg', '02.12.2026 10:30:00', '127.0.0.1'),
  ('33333333333', 'mChyLEW1mtntAxABrzkfb7mHc0I=', 'Mehmet', 'Kaya', 'Mehmet Kaya', '1982', '05357778899', 'www.alnetec.example', 'arge@alnetec.example', 'Ar-Ge', 301, 'Ar-Ge Müdürü', 'En sevdiğiniz öğretmen', 'Ali Bey', 'personel.jpg', '03.12.2026 08:15:00', '127.0.0.1'),
  ('44444444444', 'mChyLEW1mtntAxABrzkfb7mHc0I=', 'Zeynep', 'Çelik', 'Zeynep Çelik', '1995', '05301234567', '', 'zeynep@alnetec.example', '', NULL, '', '', '', 'personel.jpg', '', '');

INSERT INTO müsteribilgi (per_id, takip_id, firma, sektor, telefon, adres, mail, paket, ilan, promosyon, temsilci, dipnot, temsil_tc, kayit_tarih, kayit_saat) VALUES
  (1, 20261001, 'Anadolu Yazılım', 'Bilişim', '02121234567', 'Kadıköy, İstanbul', 'bilgi@anadolu.example', 'Altın', 'Yazılım uzmanı', 'Var', 'Kemal Arslan', 'Yıllık sözleşme', '11111111111', '05.11.2026', '10:15:00'),
  (1, 20261002, 'Ege Gıda', 'Gıda', '02322345678', 'Bornova, İzmir', 'iletisim@egegida.example', 'Standart', 'Satış elemanı', 'Yok', 'Selin Koç', 'Deneme paketi', '11111111111', '12.11.2026', '14:40:00'),
  (2, 20261003, 'Marmara İnşaat', 'İnşaat', '02243456789', 'Nilüfer, Bursa', 'info@marmara.example', 'Gümüş', 'Şantiye şefi', 'Var', 'Murat Şahin', 'Aylık ödeme', '22222222222', '20.11.2026', '09:05:00');

INSERT INTO mesaj (gonderen_id, alici_id, mesaj, tarih, okundu) VALUES
  (1, 2, 'Aylık satış raporunu cuma gününe kadar gönderir misiniz?', '10.12.2026 11:20:00', 0);
