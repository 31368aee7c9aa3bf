-- The program's database on MariaDB, run as MariaDB's root: mariadb < src/dilna.sql
-- It drops and creates the database anew, with a few rows in the lookup tables.
DROP DATABASE IF EXISTS dilna;
CREATE DATABASE dilna CHARACTER SET utf8mb4 COLLATE utf8mb4_czech_ci;
CREATE USER IF NOT EXISTS 'dilna'@'localhost' IDENTIFIED BY 'dilna';
GRANT ALL PRIVILEGES ON dilna.* TO 'dilna'@'localhost';
USE dilna;

CREATE TABLE tblMerneJednotky (
    ID_Merna_Jed INT NOT NULL PRIMARY KEY,
    Popis VARCHAR(50) NOT NULL
);

CREATE TABLE tblTypyPalet (
    ID_Typ_Palety INT NOT NULL PRIMARY KEY,
    Popis VARCHAR(50) NOT NULL
);

CREATE TABLE tblStavyPalet (
    ID_Stav_Pa INT NOT NULL PRIMARY KEY,
    Popis VARCHAR(50) NOT NULL
);

CREATE TABLE tblMaterial (
    ID_Materialu INT NOT NULL PRIMARY KEY,
    Nazev_Mat VARCHAR(100) NOT NULL,
    ID_Merna_Jed INT NOT NULL,
    Mnoz_Poj INT NULL,
    Mnoz_Do_Pal INT NULL,
    Datum DATE NULL,
    Koment VARCHAR(500) NULL,
    CONSTRAINT FK_tblMaterial_To_tblMerneJednotky FOREIGN KEY (ID_Merna_Jed) REFERENCES tblMerneJednotky (ID_Merna_Jed)
);

CREATE TABLE tblPalety (
    ID_Palety INT NOT NULL PRIMARY KEY,
    ID_Typ_Palety INT NOT NULL,
    ID_Stav_Pa INT NOT NULL,
    Adr_Ulo VARCHAR(50) NOT NULL,
    ID_Materialu INT NOT NULL,
    Mnoz_Pa INT NULL,
    Koment VARCHAR(500) NULL,
    CONSTRAINT FK_tblPalety_To_tblTypyPalet FOREIGN KEY (ID_Typ_Palety) REFERENCES tblTypyPalet (ID_Typ_Palety),
    CONSTRAINT FK_tblPalety_To_tblStavyPalet FOREIGN KEY (ID_Stav_Pa) REFERENCES tblStavyPalet (ID_Stav_Pa),
    CONSTRAINT FK_tblPalety_To_tblMaterial FOREIGN KEY (ID_Materialu) REFERENCES tblMaterial (ID_Materialu)
);

INSERT INTO tblMerneJednotky (ID_Merna_Jed, Popis) VALUES (1, 'ks'), (2, 'kg'), (3, 'm');
INSERT INTO tblTypyPalet (ID_Typ_Palety, Popis) VALUES (1, 'EUR'), (2, 'Jednorázová'), (3, 'Drátěná');
INSERT INTO tblStavyPalet (ID_Stav_Pa, Popis) VALUES (1, 'Naskladněná'), (2, 'Rezervovaná'), (3, 'Vyskladněná');
