-- The template database baza.mdb in its plainest working form: the build turns this schema into
-- baza.mdb beside Oferty.exe (an SQLite file, read through the ADODB stand-in in stubs/).
CREATE TABLE setup (
  id INTEGER PRIMARY KEY, wersja_bazy INTEGER, wersja_towary INTEGER, wersja_kategorie INTEGER,
  firma TEXT DEFAULT '', imie TEXT DEFAULT '', nazwisko TEXT DEFAULT '', ulica TEXT DEFAULT '', kod TEXT DEFAULT '', miasto TEXT DEFAULT '', nip TEXT DEFAULT '', nip_krotki TEXT DEFAULT '',
  telefon TEXT DEFAULT '', www TEXT DEFAULT '', haslo TEXT DEFAULT '', numerXR INTEGER, hasloXRplusPL TEXT DEFAULT '', emailXRplusPL TEXT(50) DEFAULT '',
  mail_user TEXT DEFAULT '', mail_password TEXT DEFAULT '', nadawcamaila TEXT DEFAULT '', serwerSMTP TEXT DEFAULT '', port INTEGER,
  sprawdzone_parametry_maila INTEGER DEFAULT 0,
  SPAMmail_user TEXT DEFAULT '', SPAMmail_password TEXT DEFAULT '', SPAMnadawcamaila TEXT DEFAULT '', SPAMserwerSMTP TEXT DEFAULT '', SPAMport INTEGER,
  SPAMsprawdzone_parametry_maila INTEGER DEFAULT 0,
  ostatnia_oferta DOUBLE DEFAULT 0, liczycodnetto INTEGER DEFAULT 1, kolorlisty1 DOUBLE, kolorlisty2 DOUBLE,
  sortowanie_ofert INTEGER DEFAULT 1, sortowanie_towarow INTEGER DEFAULT 1,
  aktualizacja_towary DATETIME, aktualizacja_kategorie DATETIME, aktualizacja_zdjecia DATETIME,
  MYSQL_data_towary TEXT, MYSQL_data_kategorie TEXT, MYSQL_data_zdjecia TEXT,
  liczba_uaktualnien_towary INTEGER DEFAULT 0, liczba_uaktualnien_kategorie INTEGER DEFAULT 0,
  liczba_uaktualnien_zdjecia INTEGER DEFAULT 0,
  offline INTEGER DEFAULT 0, zdjecia INTEGER DEFAULT 0, karty INTEGER DEFAULT 0);
INSERT INTO setup (id, wersja_bazy, kolorlisty1, kolorlisty2, port, SPAMport) VALUES (1, 1, -1, -2039584, 0, 0);

CREATE TABLE towary (
  id INTEGER PRIMARY KEY AUTOINCREMENT, idtowaru INTEGER, symbol TEXT, grupa TEXT, nazwa TEXT,
  cenazakupunetto DOUBLE, cenasprzedazynetto DOUBLE, punkty DOUBLE, opisskrocony TEXT, specyfikacja TEXT,
  martwy INTEGER DEFAULT 0);

CREATE TABLE kategorie (
  id INTEGER PRIMARY KEY AUTOINCREMENT, root TEXT, tree TEXT, nazwa TEXT, kolejnosc INTEGER);

CREATE TABLE oferty_spis (
  id INTEGER PRIMARY KEY AUTOINCREMENT, numer DOUBLE, status INTEGER DEFAULT 0, data_sporzadzenia DATETIME,
  firma TEXT, imie TEXT, nazwisko TEXT, email TEXT, telefon TEXT, uwagi TEXT, alarm INTEGER DEFAULT 0,
  data_alarmu DATETIME, wartosc DOUBLE, porabacie DOUBLE, zakup DOUBLE, jakirabat INTEGER DEFAULT 1,
  wyslanych_maili INTEGER DEFAULT 0, wyslanych_sms INTEGER DEFAULT 0, data_maila DATETIME, data_sms DATETIME,
  prawdopodobienstwo DOUBLE DEFAULT 0);

CREATE TABLE oferty_detale (
  id INTEGER PRIMARY KEY AUTOINCREMENT, numer DOUBLE, towar INTEGER, ilosc INTEGER,
  cenazakupu DOUBLE, cenasprzedazy DOUBLE);

CREATE TABLE baza_maile (id INTEGER PRIMARY KEY AUTOINCREMENT, mail TEXT, data DATETIME);

CREATE TABLE baza_telefony (id INTEGER PRIMARY KEY AUTOINCREMENT, telefon TEXT);
