-- Bellanor database for SQLite: one table for each table of DBBellanorDataSet, with the seed rows
-- needed before anyone can use the program. The build turns it into Database/DBBellanor.mdb.

CREATE TABLE Tab_Autorizzazioni (
    ID_Autorizzazione INTEGER PRIMARY KEY AUTOINCREMENT,
    Nome_Autorizzazione VARCHAR(50),
    Amministazione_Autorizzazione BIT
);

CREATE TABLE Tab_Qualifiche (
    ID_Qualifica INTEGER PRIMARY KEY AUTOINCREMENT,
    Nome_Qualifica VARCHAR(100)
);

CREATE TABLE Tab_Province (
    Sigla_Provincia VARCHAR(2) PRIMARY KEY,
    Nome_Provincia VARCHAR(50),
    Giorno_Patrono INTEGER,
    Mese_Patrono INTEGER
);

CREATE TABLE Tab_Sedi (
    ID_Sede INTEGER PRIMARY KEY AUTOINCREMENT,
    Nome_Sede VARCHAR(100),
    Indirizzo_Sede VARCHAR(100),
    Comune_Sede VARCHAR(50),
    Sigla_Provincia_Sede VARCHAR(2)
);

CREATE TABLE Tab_Utenti (
    ID_Utente INTEGER PRIMARY KEY AUTOINCREMENT,
    Matricola_Utente INTEGER,
    Username_Utente VARCHAR(20),
    Password_Utente VARCHAR(20),
    Nome_Utente VARCHAR(50),
    Cognome_Utente VARCHAR(50),
    Cod_Qualifica_Utente INTEGER,
    Cod_Sede_Utente INTEGER,
    Cod_Autorizzazione_Utente INTEGER,
    Ore_Lavorative_Utente DATETIME
);

CREATE TABLE Tab_Contatti (
    ID_Contatto INTEGER PRIMARY KEY AUTOINCREMENT,
    Cod_Utente_Dipendente INTEGER,
    Tipo_Contatto VARCHAR(20),
    Nome_Contatto VARCHAR(50),
    Cognome_Contatto VARCHAR(50),
    Intestazione_Contatto TEXT,
    Tel_Casa_Contatto VARCHAR(20),
    Tel_Ufficio_Contatto VARCHAR(20),
    Tel_Cellulare_Contatto VARCHAR(20),
    Fax_Contatto VARCHAR(20),
    Email_Contatto VARCHAR(100)
);

CREATE TABLE Tab_Clienti (
    ID_Cliente INTEGER PRIMARY KEY AUTOINCREMENT,
    Sigla_Cliente VARCHAR(20),
    Nome_Cliente VARCHAR(100)
);

CREATE TABLE Tab_Aree (
    ID_Area INTEGER PRIMARY KEY AUTOINCREMENT,
    Sigla_Area VARCHAR(20),
    Nome_Area VARCHAR(100),
    Cod_Cliente INTEGER
);

CREATE TABLE Tab_Attivita (
    ID_Attivita INTEGER PRIMARY KEY AUTOINCREMENT,
    Data_Attivita DATETIME,
    Cod_Area INTEGER,
    Nome_Attivita VARCHAR(200),
    Descrizione_Attivita TEXT,
    Accetta_Attivita BIT,
    Ngg_Stimati_Attivita INTEGER,
    Stato_Attivita VARCHAR(50),
    File_Proposta VARCHAR(200)
);

CREATE TABLE Tab_Lavori (
    ID_Lavoro INTEGER PRIMARY KEY AUTOINCREMENT,
    Cod_Utente INTEGER,
    Data_Lavoro DATETIME,
    Cod_Attivita INTEGER,
    Nome_Lavoro VARCHAR(200),
    Descrizione_Lavoro TEXT,
    Tempo_Lavoro DATETIME
);

CREATE TABLE Tab_Presenze (
    Cod_Utente INTEGER,
    Data_Presenza DATETIME,
    Extra VARCHAR(20),
    Entrata_Mattina DATETIME,
    Uscita_Mattina DATETIME,
    Entrata_Pomeriggio DATETIME,
    Uscita_Pomeriggio DATETIME,
    PRIMARY KEY (Cod_Utente, Data_Presenza)
);

CREATE TABLE Tab_Festivi (
    Data_Festivo DATETIME,
    Cod_Sede_Festivo INTEGER,
    Nome_Festivo VARCHAR(100),
    PRIMARY KEY (Data_Festivo, Cod_Sede_Festivo)
);

CREATE TABLE Tab_Feste_Standard (
    Giorno_Festa INTEGER,
    Mese_Festa INTEGER,
    Nome_Festa VARCHAR(50),
    PRIMARY KEY (Giorno_Festa, Mese_Festa)
);

INSERT INTO Tab_Autorizzazioni VALUES (1, 'Amministratore', 1);
INSERT INTO Tab_Autorizzazioni VALUES (2, 'Dipendente', 0);

INSERT INTO Tab_Qualifiche VALUES (1, 'Impiegato');
INSERT INTO Tab_Qualifiche VALUES (2, 'Tecnico');

INSERT INTO Tab_Province VALUES ('BO', 'Bologna', 4, 10);
INSERT INTO Tab_Province VALUES ('FI', 'Firenze', 24, 6);
INSERT INTO Tab_Province VALUES ('MI', 'Milano', 7, 12);
INSERT INTO Tab_Province VALUES ('NA', 'Napoli', 19, 9);
INSERT INTO Tab_Province VALUES ('RM', 'Roma', 29, 6);
INSERT INTO Tab_Province VALUES ('TO', 'Torino', 24, 6);
INSERT INTO Tab_Province VALUES ('VE', 'Venezia', 25, 4);

INSERT INTO Tab_Sedi VALUES (1, 'Sede di Torino', 'Via Roma 1', 'Torino', 'TO');

INSERT INTO Tab_Utenti VALUES (1, 1, 'admin', 'admin', 'Amministratore', 'Bellanor', 1, 1, 1, '1899-12-30 08:00:00');

INSERT INTO Tab_Contatti (Cod_Utente_Dipendente, Tipo_Contatto, Nome_Contatto, Cognome_Contatto) VALUES (1, 'Dipendente', 'Amministratore', 'Bellanor');

INSERT INTO Tab_Feste_Standard VALUES (1, 1, 'Capodanno');
INSERT INTO Tab_Feste_Standard VALUES (6, 1, 'Epifania');
INSERT INTO Tab_Feste_Standard VALUES (25, 4, 'Festa della Liberazione');
INSERT INTO Tab_Feste_Standard VALUES (1, 5, 'Festa del Lavoro');
INSERT INTO Tab_Feste_Standard VALUES (2, 6, 'Festa della Repubblica');
INSERT INTO Tab_Feste_Standard VALUES (15, 8, 'Ferragosto');
INSERT INTO Tab_Feste_Standard VALUES (1, 11, 'Ognissanti');
INSERT INTO Tab_Feste_Standard VALUES (8, 12, 'Immacolata Concezione');
INSERT INTO Tab_Feste_Standard VALUES (25, 12, 'Natale');
INSERT INTO Tab_Feste_Standard VALUES (26, 12, 'Santo Stefano');
