-- Stand-in for the offer and shop database server offers-db.example (MariaDB here): the shop
-- database XRplus, the offers copy oferciarz, a few sample products and the users that the
-- program's connection strings name.
DROP DATABASE IF EXISTS XRplus;
DROP DATABASE IF EXISTS oferciarz;
CREATE DATABASE XRplus CHARACTER SET utf8mb4;
CREATE DATABASE oferciarz CHARACTER SET utf8mb4;

USE XRplus;
CREATE TABLE towary (id INT AUTO_INCREMENT PRIMARY KEY, idtowaru INT, symbol VARCHAR(50), grupa VARCHAR(10),
  nazwa VARCHAR(255), cenazakupunetto DECIMAL(12,2), cenasprzedazynetto DECIMAL(12,2), punkty DOUBLE,
  opisskrocony TEXT, specyfikacja TEXT, martwy TINYINT DEFAULT 0);
CREATE TABLE kategorie (id INT AUTO_INCREMENT PRIMARY KEY, root VARCHAR(10), tree VARCHAR(10), nazwa VARCHAR(100), kolejnosc INT);
CREATE TABLE shop_settings (id INT PRIMARY KEY, data_towary DATETIME, data_kategorie DATETIME, data_zdjecia DATETIME);
CREATE TABLE shop_baner (id INT PRIMARY KEY, towar INT, symbol VARCHAR(50), cena DECIMAL(12,2), uwagi VARCHAR(255));

INSERT INTO kategorie (root, tree, nazwa, kolejnosc) VALUES
  ('-', 'a', 'Kamery', 1), ('-', 'b', 'Rejestratory', 2), ('-', 'c', 'Akcesoria', 3),
  ('a', 'aa', 'Kamery IP', 1), ('a', 'ab', 'Kamery analogowe', 2), ('b', 'ba', 'Rejestratory IP', 1),
  ('c', 'ca', 'Zasilacze', 1), ('c', 'cb', 'Przewody', 2);
INSERT INTO towary (idtowaru, symbol, grupa, nazwa, cenazakupunetto, cenasprzedazynetto, punkty, opisskrocony, specyfikacja, martwy) VALUES
  (101, 'KIP-200', 'aa', 'Kamera IP 2 Mpx', 240.00, 320.00, 5, 'Kamera IP tubowa 2 Mpx', 'Rozdzielczość:2 Mpx?Obiektyw:2.8 mm?Zasilanie:PoE', 0),
  (102, 'KIP-400', 'aa', 'Kamera IP 4 Mpx', 380.00, 499.00, 8, 'Kamera IP kopułowa 4 Mpx', 'Rozdzielczość:4 Mpx?Obiektyw:2.8 mm?Zasilanie:PoE?Nagrywanie:0:00-24:00?Zasięg IR:30 m', 0),
  (103, 'KAN-100', 'ab', 'Kamera analogowa 1 Mpx', 95.50, 139.00, 2, 'Kamera analogowa HD 720p', 'Rozdzielczość:1 Mpx?Obiektyw:3.6 mm', 0),
  (104, 'KAN-50', 'ab', 'Kamera analogowa 0,5 Mpx', 60.00, 89.00, 1, 'Model wycofany', '', 1),
  (105, 'REJ-8', 'ba', 'Rejestrator IP 8 kanałów', 520.00, 699.00, 6, 'Rejestrator sieciowy 8 kanałów', 'Kanały:8?Dyski:1 x SATA', 0),
  (106, 'REJ-16', 'ba', 'Rejestrator IP 16 kanałów', 890.00, 1190.00, 7, 'Rejestrator sieciowy 16 kanałów', 'Kanały:16?Dyski:2 x SATA', 0),
  (107, 'ZAS-12', 'ca', 'Zasilacz 12 V 2 A', 18.00, 29.90, 1, 'Zasilacz wtyczkowy 12 V', 'Napięcie:12 V?Prąd:2 A', 0),
  (108, 'PRZ-100', 'cb', 'Przewód UTP kat. 5e 100 m', 120.00, 169.00, 3, 'Przewód skrętka UTP 100 m', 'Kategoria:5e?Długość:100 m', 0);
INSERT INTO shop_settings VALUES (1, '2026-12-01 08:00:00', '2026-11-20 08:00:00', '2026-11-25 08:00:00');
INSERT INTO shop_baner VALUES (1, 102, 'KIP-400', 349.00, 'Promocja grudniowa');

USE oferciarz;
CREATE TABLE oferty_spis (id INT AUTO_INCREMENT PRIMARY KEY, user INT, status INT, numer DOUBLE,
  data_sporzadzenia VARCHAR(40), firma VARCHAR(255), imie VARCHAR(100), nazwisko VARCHAR(100), email VARCHAR(255),
  telefon VARCHAR(50), uwagi TEXT, alarm INT, data_alarmu VARCHAR(40), wartosc DOUBLE, porabacie DOUBLE, zakup DOUBLE,
  jakirabat INT, prawdopodobienstwo DOUBLE);
CREATE TABLE oferty_detale (id INT AUTO_INCREMENT PRIMARY KEY, user INT, numer DOUBLE, towar INT, ilosc DOUBLE,
  cenazakupu DOUBLE, cenasprzedazy DOUBLE);
CREATE TABLE logi (id INT AUTO_INCREMENT PRIMARY KEY, user INT, data DATETIME, stop DATETIME, zdjecia INT, karty INT,
  towary INT, oferty INT, zeton BIGINT);

CREATE USER IF NOT EXISTS 'YOUR_DB_USER_1'@'%' IDENTIFIED BY 'YOUR_DB_PASSWORD_1';
CREATE USER IF NOT EXISTS 'YOUR_DB_USER_2'@'%' IDENTIFIED BY 'YOUR_DB_PASSWORD_2';
GRANT SELECT, INSERT, UPDATE, DELETE ON oferciarz.* TO 'YOUR_DB_USER_1'@'%';
GRANT SELECT ON XRplus.* TO 'YOUR_DB_USER_2'@'%';
FLUSH PRIVILEGES;
