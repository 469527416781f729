-- HSEdb: schema and starting data of the hotel desk database (SQLite).
-- Yes/No columns are BOOLEAN holding 1/0; dates and times are text as the program writes them.
-- Starting state: no staff logins, no cards, no rooms; floors and areas present but unused.

PRAGMA encoding = 'UTF-8';
BEGIN TRANSACTION;

-- Settings, one row per ID (see InitConf data below).
CREATE TABLE InitConf (
    ID          INTEGER PRIMARY KEY,
    Descrizione TEXT,
    Parametro   TEXT,
    Note        TEXT
);

-- Program texts: the text index is the row position (rows ordered by ID, ID = index).
CREATE TABLE LinguaMenu (
    ID      INTEGER PRIMARY KEY,
    Oggetto TEXT,
    TestoL1 TEXT,
    TestoL2 TEXT,
    TestoL3 TEXT
);

-- Floors: IDPiano = numPiano + 1 (the plant view shows IDPiano, rooms refer to numPiano).
CREATE TABLE Piani (
    IDPiano  INTEGER PRIMARY KEY,
    nome     TEXT NOT NULL DEFAULT '',
    numPiano SMALLINT NOT NULL,
    usato    BOOLEAN NOT NULL DEFAULT 0
);

-- Rooms: IDPiano holds the floor's numPiano; the fourth column is the room name.
CREATE TABLE Camere (
    IDCamera  INTEGER PRIMARY KEY AUTOINCREMENT,
    IDPiano   INTEGER NOT NULL,
    IDStanza  INTEGER NOT NULL,
    nome      TEXT,
    libera    BOOLEAN NOT NULL DEFAULT 1,
    progCLI   INTEGER DEFAULT 0,
    stato     TEXT,
    codStanza TEXT
);

-- Common areas 1 to 16 (first two columns: ID and name).
CREATE TABLE AreeComuni (
    IDAreaCom INTEGER PRIMARY KEY,
    nome      TEXT NOT NULL DEFAULT '',
    usato     BOOLEAN NOT NULL DEFAULT 0
);

-- Paid accesses 1 to 8 (first two columns: ID and name).
CREATE TABLE Accessi (
    IDAccScalare INTEGER PRIMARY KEY,
    nome         TEXT NOT NULL DEFAULT '',
    usato        BOOLEAN NOT NULL DEFAULT 0
);

-- Reserved areas 1 to 16 (first two columns: ID and name).
CREATE TABLE AreeGhost (
    IDAreaCom INTEGER PRIMARY KEY,
    nome      TEXT NOT NULL DEFAULT '',
    usato     BOOLEAN NOT NULL DEFAULT 0
);

-- Area bitmap 0 to 31: bits 0-15 common areas 1-16, bits 16-31 reserved areas 1-16.
CREATE TABLE AreeTotali (
    IDAreaCom INTEGER NOT NULL,
    nome      TEXT NOT NULL DEFAULT '',
    usato     BOOLEAN NOT NULL DEFAULT 0,
    IDbitmap  INTEGER PRIMARY KEY
);

-- Guests and staff.
CREATE TABLE Anagrafica (
    ID        INTEGER PRIMARY KEY AUTOINCREMENT,
    Cognome   TEXT,
    Nome      TEXT,
    Indirizzo TEXT,
    CAP       TEXT,
    Localita  TEXT,
    Provincia TEXT,
    Nazione   TEXT,
    Telefono  TEXT,
    Cellulare TEXT,
    Email     TEXT,
    CF        TEXT,
    PIVA      TEXT,
    FAX       TEXT
);

-- Card types.
CREATE TABLE TipoCarte (
    Tipo      TINYINT PRIMARY KEY,
    DescrL1   TEXT,
    DescrL2   TEXT,
    DescrL3   TEXT,
    Speciale  BOOLEAN NOT NULL DEFAULT 0,
    isCliente BOOLEAN NOT NULL DEFAULT 0,
    cardImg   BLOB
);

-- Written cards: hex is the card serial, tipo the card type, rifAna the person (-1: none),
-- rifCamera the room code; word3 to word31 the card words.
CREATE TABLE Tessere (
    IDTessera INTEGER PRIMARY KEY AUTOINCREMENT,
    rifAna    INTEGER,
    rifCamera TEXT,
    codice    TEXT,
    hex       TEXT,
    tipo      INTEGER,
    dataReg   TEXT,
    inizioV   TEXT,
    fineV     TEXT,
    user      TEXT,
    pwd       TEXT,
    word3  TEXT,
    word4  TEXT,
    word5  TEXT,
    word6  TEXT,
    word7  TEXT,
    word8  TEXT,
    word9  TEXT,
    word10 TEXT,
    word11 TEXT,
    word12 TEXT,
    word13 TEXT,
    word14 TEXT,
    word15 TEXT,
    word16 TEXT,
    word17 TEXT,
    word18 TEXT,
    word19 TEXT,
    word20 TEXT,
    word21 TEXT,
    word22 TEXT,
    word23 TEXT,
    word24 TEXT,
    word25 TEXT,
    word26 TEXT,
    word27 TEXT,
    word28 TEXT,
    word29 TEXT,
    word30 TEXT,
    word31 TEXT
);

-- Program logins (staff cards); livAbi 1 operator, 2 administrator.
CREATE TABLE Login (
    ID     INTEGER PRIMARY KEY AUTOINCREMENT,
    user   TEXT,
    pwd    TEXT,
    card   TEXT,
    livAbi INTEGER
);

-- Operation names, IDOp as frmMain.operation.
CREATE TABLE IDOps (
    IDOp   INTEGER PRIMARY KEY,
    nomeL1 TEXT,
    nomeL2 TEXT,
    nomeL3 TEXT
);

-- Operations log.
CREATE TABLE Operazioni (
    ID        INTEGER PRIMARY KEY AUTOINCREMENT,
    operation TEXT,
    timestamp TEXT,
    user      TEXT,
    cardID    TEXT,
    note      TEXT,
    OpTxtL1   TEXT,
    OpTxtL2   TEXT,
    OpTxtL3   TEXT,
    livAbil   INTEGER
);

-- Working row for the paid access credits of the staff form (one row).
CREATE TABLE tmpServScalare (
    ID     INTEGER PRIMARY KEY,
    cred1  INTEGER NOT NULL DEFAULT 0,
    data1  TEXT NOT NULL DEFAULT '',
    unlim1 BOOLEAN NOT NULL DEFAULT 0,
    cred2  INTEGER NOT NULL DEFAULT 0,
    data2  TEXT NOT NULL DEFAULT '',
    unlim2 BOOLEAN NOT NULL DEFAULT 0,
    cred3  INTEGER NOT NULL DEFAULT 0,
    data3  TEXT NOT NULL DEFAULT '',
    unlim3 BOOLEAN NOT NULL DEFAULT 0,
    cred4  INTEGER NOT NULL DEFAULT 0,
    data4  TEXT NOT NULL DEFAULT '',
    unlim4 BOOLEAN NOT NULL DEFAULT 0,
    cred5  INTEGER NOT NULL DEFAULT 0,
    data5  TEXT NOT NULL DEFAULT '',
    unlim5 BOOLEAN NOT NULL DEFAULT 0,
    cred6  INTEGER NOT NULL DEFAULT 0,
    data6  TEXT NOT NULL DEFAULT '',
    unlim6 BOOLEAN NOT NULL DEFAULT 0,
    cred7  INTEGER NOT NULL DEFAULT 0,
    data7  TEXT NOT NULL DEFAULT '',
    unlim7 BOOLEAN NOT NULL DEFAULT 0,
    cred8  INTEGER NOT NULL DEFAULT 0,
    data8  TEXT NOT NULL DEFAULT '',
    unlim8 BOOLEAN NOT NULL DEFAULT 0
);

-- Settings
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (1, 'Lingua', '1', '1 italiano, 2 inglese, 3 tedesco');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (2, 'Lingua 1, voce di menu', 'Italiano', '');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (3, 'Lingua 2, voce di menu', 'English', '');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (4, 'Lingua 3, voce di menu', 'Deutsch', '');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (5, 'Lingua 1, icona', 'flag_it.ico', 'file in resources');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (6, 'Lingua 2, icona', 'flag_en.ico', 'file in resources');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (7, 'Lingua 3, icona', 'flag_de.ico', 'file in resources');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (8, 'Versione database', '1.0', '');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (9, 'Porta del programmatore', '', 'COMn; vuota al primo avvio');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (10, 'Nome hotel, colore di sfondo', '', 'intero ARGB con segno; vuoto: colore predefinito');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (11, 'Nome hotel', 'Hotel', '');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (12, 'Nome hotel, colore del testo', '', 'intero ARGB con segno; vuoto: colore predefinito');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (13, 'Nome hotel, carattere', '', 'forma di Font.ToString con Style; vuoto: predefinito');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (14, 'Logo, percorso immagine', '', 'vuoto: logo predefinito');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (15, 'Indirizzo, riga 1', '', '');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (16, 'Indirizzo, riga 2', '', '');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (17, 'Modello del programmatore', 'SCR-ALB04', 'SCR-ALB04 o SCR-ALBM1');
INSERT INTO InitConf (ID, Descrizione, Parametro, Note) VALUES (18, 'forceGuest', '0', 'primo carattere usato');

-- Texts: TestoL1 italiano, TestoL2 English, TestoL3 Deutsch
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (0, 'msgbox title: programmer messages', 'Programmatore tessere', 'Card programmer', 'Kartenprogrammiergerät');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (1, 'frmLogin.lblTitle, login/db msgbox title', 'Accesso al programma', 'Program access', 'Programmzugriff');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (2, 'user label', 'Utente', 'User', 'Benutzer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (3, 'password label', 'Password', 'Password', 'Passwort');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (4, 'card label', 'Tessera', 'Card', 'Karte');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (5, 'frmLogin card button tooltip', 'Accedi con la tessera', 'Log in with the card', 'Mit der Karte anmelden');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (6, 'frmLogin user button tooltip', 'Accedi con utente e password', 'Log in with user and password', 'Mit Benutzer und Passwort anmelden');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (7, 'unused: check-in title', 'Check-in', 'Check-in', 'Check-in');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (8, 'unused: room label', 'Camera', 'Room', 'Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (9, 'unused: guest label', 'Ospite', 'Guest', 'Gast');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (10, 'unused: room choice label', 'Seleziona la camera', 'Select the room', 'Zimmer wählen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (11, 'unused: no room chosen msg', 'Selezionare una camera libera.', 'Select a free room.', 'Bitte ein freies Zimmer wählen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (12, 'frmMain.lblTitle (+ version)', 'Hotel Suite Easy - versione', 'Hotel Suite Easy - version', 'Hotel Suite Easy - Version');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (13, 'login failed msg, line 1', 'Accesso non riuscito.', 'Login failed.', 'Anmeldung fehlgeschlagen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (14, 'login failed msg, line 2 (user)', 'Nome utente e/o password errati.', 'Wrong user name and/or password.', 'Benutzername und/oder Passwort falsch.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (15, 'login failed msg, line 2 (card)', 'Tessera non abilitata all''accesso.', 'This card is not enabled for login.', 'Diese Karte ist nicht zur Anmeldung freigegeben.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (16, 'frmAnagrafica delete confirm', 'Eliminare il nominativo?', 'Delete this person?', 'Diese Person löschen?');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (17, 'msgbox title: database', 'Archivio dati', 'Database', 'Datenbank');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (18, 'frmAnagrafica new confirm', 'Salvare il nuovo nominativo?', 'Save the new person?', 'Neue Person speichern?');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (19, 'frmAnagrafica modify confirm', 'Salvare le modifiche al nominativo?', 'Save the changes to this person?', 'Änderungen an dieser Person speichern?');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (20, 'msgbox title: licence', 'Licenza', 'Licence', 'Lizenz');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (21, 'frmMaster licence already present', 'Licenza già presente: attivazione non necessaria.', 'A licence is already present: no activation needed.', 'Es ist bereits eine Lizenz vorhanden: keine Aktivierung nötig.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (22, 'frmMaster licence activated', 'Licenza attivata correttamente.', 'Licence activated successfully.', 'Lizenz erfolgreich aktiviert.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (23, 'unused: no guest chosen msg', 'Selezionare l''ospite dall''anagrafica.', 'Select the guest from the registry.', 'Den Gast aus der Kartei wählen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (24, 'error prefix (+ message)', 'Errore:', 'Error:', 'Fehler:');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (25, 'msgbox title: warning', 'Attenzione', 'Warning', 'Achtung');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (26, 'msgbox title: confirmation', 'Richiesta di conferma', 'Please confirm', 'Bitte bestätigen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (27, 'unused: room occupied msg', 'La camera è già occupata.', 'The room is already occupied.', 'Das Zimmer ist bereits belegt.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (28, 'unused: check-in confirm (+ room ?)', 'Eseguire il check-in nella camera', 'Check in to room', 'Check-in durchführen für Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (29, 'unused: dates order msg', 'La data di scadenza deve seguire la data di inizio.', 'The expiry date must be after the start date.', 'Das Ablaufdatum muss nach dem Startdatum liegen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (30, 'unused: check-in done msg', 'Check-in eseguito.', 'Check-in completed.', 'Check-in abgeschlossen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (31, 'unused: check-in failed msg', 'Check-in non riuscito.', 'Check-in failed.', 'Check-in fehlgeschlagen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (32, 'button: cancel', 'Annulla', 'Cancel', 'Abbrechen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (33, 'frmCheckOut confirm', 'Eseguire il check-out di questa tessera?', 'Check out this card?', 'Check-out für diese Karte durchführen?');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (34, 'date without limit', 'Nessun limite', 'No limit', 'Unbegrenzt');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (35, 'credits without limit', 'Illimitati', 'Unlimited', 'Unbegrenzt');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (36, 'frmDetails unused floor', 'Non utilizzato', 'Not used', 'Nicht verwendet');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (37, 'unused: write card button', 'Scrivi tessera', 'Write card', 'Karte schreiben');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (38, 'button: confirm', 'Conferma', 'Confirm', 'Bestätigen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (39, 'floors (menu, group, subtitle)', 'Piani', 'Floors', 'Etagen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (40, 'common areas', 'Aree comuni', 'Common areas', 'Gemeinschaftsbereiche');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (41, 'paid accesses', 'Accessi a pagamento', 'Paid accesses', 'Kostenpflichtige Zugänge');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (42, 'rooms (menu, subtitle)', 'Camere', 'Rooms', 'Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (43, 'frmAggiungi.lblTitle', 'Configurazione impianto', 'Plant configuration', 'Anlagenkonfiguration');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (44, 'frmAggiungi used column', 'Usato', 'Used', 'Verwendet');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (45, 'frmAggiungi description column', 'Descrizione', 'Description', 'Beschreibung');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (46, 'button: modify', 'Modifica', 'Modify', 'Ändern');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (47, 'button: save', 'Salva', 'Save', 'Speichern');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (48, 'frmAggiungi floor choice', 'Seleziona piano', 'Select floor', 'Etage wählen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (49, 'frmAggiungi room prefix', 'Prefisso camere', 'Room prefix', 'Zimmerpräfix');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (50, 'frmAggiungi from number', 'Dal nr.', 'From no.', 'Von Nr.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (51, 'frmAggiungi to number', 'Al nr.', 'To no.', 'Bis Nr.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (52, 'frmAggiungi example', 'Esempio:', 'Example:', 'Beispiel:');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (53, 'frmAggiungi generate rooms', 'Genera camere', 'Generate rooms', 'Zimmer erzeugen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (54, 'unused: free rooms label', 'Camere libere', 'Free rooms', 'Freie Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (55, 'frmReport timestamp column', 'Data e ora', 'Date and time', 'Datum und Uhrzeit');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (56, 'user column', 'Utente', 'User', 'Benutzer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (57, 'card column / logout text', 'Tessera', 'Card', 'Karte');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (58, 'frmReport note column', 'Note', 'Notes', 'Notizen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (59, 'frmReport operation column', 'Operazione', 'Operation', 'Vorgang');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (60, 'frmMain.grpFloor (counters)', 'Piano', 'Floor', 'Etage');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (61, 'menu: settings', 'Impostazioni', 'Settings', 'Einstellungen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (62, 'menu: about', 'Informazioni', 'About', 'Info');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (63, 'menu: connection / db error prefix', 'Connessione', 'Connection', 'Verbindung');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (64, 'menu: language', 'Lingua', 'Language', 'Sprache');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (65, 'menu: hotel data', 'Dati hotel', 'Hotel data', 'Hoteldaten');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (66, 'frmMain.grpFloor', 'Piano', 'Floor', 'Etage');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (67, 'free rooms counter', 'Libere', 'Free', 'Frei');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (68, 'occupied rooms counter', 'Occupate', 'Occupied', 'Belegt');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (69, 'frmConfig apply button', 'Applica', 'Apply', 'Übernehmen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (70, 'frmConfig image button', 'Immagine', 'Image', 'Bild');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (71, 'unused: no free rooms msg', 'Nessuna camera libera.', 'No free rooms.', 'Keine freien Zimmer.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (72, 'frmConfig background button', 'Sfondo', 'Background', 'Hintergrund');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (73, 'frmConfig font button', 'Carattere', 'Font', 'Schriftart');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (74, 'logo load error (+ path)', 'Impossibile caricare il logo', 'Unable to load the logo', 'Logo kann nicht geladen werden');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (75, 'logo load error, line 2', 'Verificare il percorso dell''immagine in Dati hotel.', 'Check the image path in Hotel data.', 'Bildpfad in den Hoteldaten prüfen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (76, 'logo load error, empty path', 'nessun percorso', 'no path', 'kein Pfad');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (77, 'frmConfig.lblInsertTxt', 'Nome dell''hotel e indirizzo', 'Hotel name and address', 'Hotelname und Adresse');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (78, 'logout/exit msg: user', 'Utente', 'User', 'Benutzer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (79, 'exit msg, part 1', 'vuoi chiudere', 'do you want to close', 'möchten Sie');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (80, 'exit msg, part 2', 'il programma?', 'the program?', 'das Programm beenden?');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (81, 'logout/exit msg: unknown', 'sconosciuto', 'unknown', 'unbekannt');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (82, 'unused: guest card', 'Tessera ospite', 'Guest card', 'Gastkarte');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (83, 'first run: port msg, part 1', 'Porta del programmatore non configurata', 'Card programmer port not configured', 'Port des Programmiergeräts nicht konfiguriert');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (84, 'first run: port msg, part 2', 'Impostarla dal menu Impostazioni > Connessione.', 'Set it in the Settings > Connection menu.', 'Bitte im Menü Einstellungen > Verbindung festlegen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (85, 'logout msg question', 'vuoi effettuare il logout?', 'do you want to log out?', 'möchten Sie sich abmelden?');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (86, 'frmLogin reconnect (+ SCR-ALB)', 'Riconnetti', 'Reconnect', 'Neu verbinden');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (87, 'registry (button, title)', 'Anagrafica', 'Registry', 'Kartei');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (88, 'frmMain operations button', 'Operazioni', 'Operations', 'Vorgänge');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (89, 'frmMain staff button', 'Personale', 'Staff', 'Personal');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (90, 'frmMain details button', 'Dettagli', 'Details', 'Details');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (91, 'button: configure', 'Configura', 'Configure', 'Konfigurieren');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (92, 'surname', 'Cognome', 'Surname', 'Nachname');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (93, 'first name', 'Nome', 'First name', 'Vorname');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (94, 'tax code', 'Codice fiscale', 'Tax code', 'Steuernummer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (95, 'VAT number', 'Partita IVA', 'VAT number', 'USt-IdNr.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (96, 'address', 'Indirizzo', 'Address', 'Adresse');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (97, 'town', 'Località', 'Town', 'Ort');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (98, 'province', 'Provincia', 'Province', 'Provinz');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (99, 'postcode', 'CAP', 'Postcode', 'PLZ');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (100, 'country', 'Nazione', 'Country', 'Land');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (101, 'phone', 'Telefono', 'Phone', 'Telefon');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (102, 'fax', 'Fax', 'Fax', 'Fax');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (103, 'mobile', 'Cellulare', 'Mobile', 'Mobiltelefon');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (104, 'e-mail', 'E-mail', 'E-mail', 'E-Mail');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (105, 'button: list', 'Elenco', 'List', 'Liste');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (106, 'button: delete', 'Elimina', 'Delete', 'Löschen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (107, 'button: new', 'Nuovo', 'New', 'Neu');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (108, 'database update failed', 'Aggiornamento dell''archivio non riuscito.', 'Database update failed.', 'Aktualisierung der Datenbank fehlgeschlagen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (109, 'frmSerial actual port (+ port)', 'Configurato come:', 'Configured as:', 'Konfiguriert als:');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (110, 'frmSerial new port', 'Nuova porta seriale', 'New serial port', 'Neuer serieller Port');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (111, 'frmSerial search button', 'Cerca', 'Search', 'Suchen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (112, 'frmSerial.lblTitle', 'Porta del programmatore', 'Programmer port', 'Port des Programmiergeräts');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (113, 'frmSerial wait, part 1', 'Configurazione salvata e porta seriale riaperta.', 'Configuration saved and serial port reopened.', 'Konfiguration gespeichert, serieller Port neu geöffnet.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (114, 'frmSerial wait, part 2', 'Il programmatore', 'The card programmer', 'Das Programmiergerät');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (115, 'frmSerial wait, part 3', 'si sta riavviando...', 'is restarting...', 'startet neu...');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (116, 'licence write error, part 1', 'Impossibile scrivere la licenza nel registro.', 'Unable to write the licence to the registry.', 'Die Lizenz konnte nicht in die Registry geschrieben werden.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (117, 'licence write error, part 2', 'Attivazione non riuscita.', 'Activation failed.', 'Aktivierung fehlgeschlagen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (118, 'no licence msg, part 1', 'Licenza non attiva.', 'Licence not active.', 'Lizenz nicht aktiv.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (119, 'no licence msg, part 2', 'Attivare il programma con la tessera master.', 'Activate the program with the master card.', 'Programm mit der Masterkarte aktivieren.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (120, 'frmMaster.lblTitle', 'Configurazione di sistema', 'System configuration', 'Systemkonfiguration');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (121, 'frmMaster activate button', 'Attiva la licenza', 'Activate your licence', 'Lizenz aktivieren');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (122, 'frmMaster available', 'Disponibili', 'Available', 'Verfügbar');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (123, 'frmMaster licence code', 'Codice licenza', 'Licence code', 'Lizenzcode');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (124, 'frmMaster licence active', 'Il codice di licenza è attivo', 'Your licence code is active', 'Ihr Lizenzcode ist aktiv');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (125, 'frmMaster next guest number', 'Prossimo numero cliente per la camera', 'Next guest number for the room', 'Nächste Gastnummer für das Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (126, 'frmMaster entry delays', 'Ritardi in ingresso (secondi)', 'Entry delays (seconds)', 'Verzögerung beim Betreten (Sekunden)');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (127, 'frmMaster exit delays', 'Ritardi in uscita (secondi)', 'Exit delays (seconds)', 'Verzögerung beim Verlassen (Sekunden)');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (128, 'frmMaster common area', 'Area comune da impostare', 'Common area to set', 'Einzustellender Gemeinschaftsbereich');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (129, 'frmMaster paid access', 'Accesso a pagamento da impostare', 'Paid access to set', 'Einzustellender kostenpflichtiger Zugang');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (130, 'frmMaster first room', 'Prima camera da impostare', 'First room to set', 'Erstes einzustellendes Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (131, 'frmMaster reload button', 'Rileggi', 'Reload', 'Neu lesen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (132, 'frmMaster courtesy light', 'Luce di cortesia', 'Courtesy light', 'Orientierungslicht');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (133, 'frmMaster electric lock', 'Elettroserratura', 'Electric lock', 'Elektroschloss');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (134, 'frmMaster room light on', 'Accensione luce camera', 'Room light on at entry', 'Zimmerlicht beim Betreten ein');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (135, 'frmMaster air conditioning off', 'Clima spento', 'Air conditioning off', 'Klimaanlage aus');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (136, 'frmMaster room light off', 'Luce camera spenta', 'Room light off', 'Zimmerlicht aus');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (137, 'status: programmer open', 'Programmatore SCR-ALB04 connesso', 'SCR-ALB04 programmer connected', 'Programmiergerät SCR-ALB04 verbunden');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (138, 'status: programmer closed', 'Programmatore SCR-ALB04: porta chiusa', 'SCR-ALB04 programmer: port closed', 'Programmiergerät SCR-ALB04: Port geschlossen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (139, 'status: programmer unknown, part 1', 'Programmatore SCR-ALB04 non disponibile:', 'SCR-ALB04 programmer not available:', 'Programmiergerät SCR-ALB04 nicht verfügbar:');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (140, 'status: programmer unknown, part 2', 'verificare la porta in Impostazioni > Connessione.', 'check the port in Settings > Connection.', 'Port unter Einstellungen > Verbindung prüfen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (141, 'saving failed', 'Salvataggio non riuscito.', 'Saving failed.', 'Speichern fehlgeschlagen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (142, 'room view failed', 'Impossibile leggere le camere del piano.', 'Unable to read the rooms of the floor.', 'Die Zimmer der Etage konnten nicht gelesen werden.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (143, 'operation log failed', 'Registrazione dell''operazione non riuscita.', 'The operation could not be logged.', 'Der Vorgang konnte nicht protokolliert werden.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (144, 'frmConfig save failed (+ parameter)', 'Salvataggio non riuscito, parametro', 'Saving failed, parameter', 'Speichern fehlgeschlagen, Parameter');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (145, 'frmConfig saved', 'Dati salvati.', 'Data saved.', 'Daten gespeichert.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (146, 'msgbox title: information', 'Informazione', 'Information', 'Information');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (147, 'card wait: operation started', 'Operazione sulla tessera in corso...', 'Card operation in progress...', 'Kartenvorgang läuft...');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (148, 'card wait: written', 'Tessera scritta correttamente.', 'Card written successfully.', 'Karte erfolgreich geschrieben.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (149, 'card wait: remove card', 'Rimuovere la tessera dal programmatore.', 'Remove the card from the programmer.', 'Karte vom Programmiergerät nehmen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (150, 'card wait: write error (+ code)', 'Errore di scrittura, codice', 'Write error, code', 'Schreibfehler, Code');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (151, 'staff card not recorded', 'La tessera non è stata registrata.', 'The card was not recorded.', 'Die Karte wurde nicht erfasst.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (152, 'unused: booking card', 'Tessera prenotazione', 'Booking card', 'Reservierungskarte');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (153, 'frmEmployee allow login', 'Consenti l''accesso al programma', 'Allow program login', 'Anmeldung am Programm erlauben');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (154, 'unused: duplicate card', 'Copia della tessera', 'Duplicate card', 'Kartenduplikat');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (155, 'unused: number of cards', 'Numero di tessere', 'Number of cards', 'Anzahl der Karten');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (156, 'frmEmployee no person chosen', 'Selezionare un nominativo dall''anagrafica.', 'Select a person from the registry.', 'Eine Person aus der Kartei wählen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (157, 'frmEmployee login not created', 'Credenziali di accesso non create.', 'The login was not created.', 'Die Anmeldung wurde nicht angelegt.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (158, 'access level 1', 'Operatore', 'Operator', 'Bediener');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (159, 'access level 2', 'Amministratore', 'Administrator', 'Administrator');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (160, 'card wait title', 'Attendere prego...', 'Please wait...', 'Bitte warten...');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (161, 'password msg prefix', 'Password non valida:', 'Invalid password:', 'Ungültiges Passwort:');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (162, 'password mismatch', 'le due password non coincidono.', 'the two passwords do not match.', 'die beiden Passwörter stimmen nicht überein.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (163, 'password too short', 'servono almeno 6 caratteri.', 'at least 6 characters are needed.', 'mindestens 6 Zeichen erforderlich.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (164, 'password check msg', 'Verifica password', 'Password check', 'Passwortprüfung');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (165, 'password check passed', 'superata.', 'passed.', 'bestanden.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (166, 'card not in database', 'Tessera non registrata nell''archivio.', 'Card not recorded in the database.', 'Karte nicht in der Datenbank erfasst.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (167, 'card without person', 'Nessun nominativo associato alla tessera.', 'No person is linked to this card.', 'Dieser Karte ist keine Person zugeordnet.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (168, 'card type mismatch', 'Il tipo di tessera non corrisponde all''archivio.', 'The card type does not match the database.', 'Der Kartentyp stimmt nicht mit der Datenbank überein.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (169, 'card of another plant', 'Tessera di un altro impianto.', 'This card belongs to another plant.', 'Diese Karte gehört zu einer anderen Anlage.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (170, 'free room failed, part 1 (+ room)', 'Impossibile liberare la camera', 'Unable to free room', 'Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (171, 'free room failed, part 2', 'nell''archivio.', 'in the database.', 'konnte nicht freigegeben werden.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (172, 'card not usable prefix', 'Tessera non utilizzabile:', 'Card cannot be used:', 'Karte nicht verwendbar:');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (173, 'card blocked', 'tessera bloccata.', 'the card is blocked.', 'die Karte ist gesperrt.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (174, 'card unused', 'tessera nuova, non ancora programmata.', 'new card, not programmed yet.', 'neue Karte, noch nicht programmiert.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (175, 'unused: place a card msg', 'Appoggiare una tessera sul programmatore.', 'Place a card on the programmer.', 'Eine Karte auf das Programmiergerät legen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (176, 'frmEmployee access level', 'Livello di accesso', 'Access level', 'Zugriffsebene');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (177, 'frmEmployee password', 'Password (inserire)', 'Password (enter)', 'Passwort (eingeben)');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (178, 'frmEmployee password repeat', 'Password (ripetere)', 'Password (repeat)', 'Passwort (wiederholen)');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (179, 'unused: arrival time', 'Ora di arrivo', 'Arrival time', 'Ankunftszeit');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (180, 'enabled zones (floors)', 'Zone abilitate', 'Enabled zones', 'Freigegebene Zonen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (181, 'frmEmployee all zones', 'Tutte', 'All', 'Alle');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (182, 'frmEmployee card type column', 'Tipo tessera', 'Card type', 'Kartentyp');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (183, 'frmEmployee registration column', 'Data registrazione', 'Registration date', 'Registrierungsdatum');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (184, 'frmEmployee valid from column', 'Inizio validità', 'Valid from', 'Gültig ab');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (185, 'expiry', 'Scadenza', 'Expiry', 'Ablauf');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (186, 'unused: access credits', 'Crediti per l''accesso', 'Credits for the access', 'Guthaben für den Zugang');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (187, 'frmEmployee create button', 'Genera', 'Create', 'Erstellen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (188, 'frmEmployee remove button', 'Rimuovi', 'Remove', 'Entfernen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (189, 'button: erase card', 'Azzera', 'Erase', 'Löschen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (190, 'frmEmployee check password button', 'Verifica password', 'Check password', 'Passwort prüfen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (191, 'frmEmployee no expiry', 'Senza scadenza', 'No expiry date', 'Ohne Ablaufdatum');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (192, 'card type label', 'Tipo tessera', 'Card type', 'Kartentyp');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (193, 'frmSerial help, part 1', 'Collegare il programmatore a una porta USB,', 'Connect the card programmer to a USB port,', 'Das Programmiergerät an einen USB-Port anschließen,');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (194, 'frmSerial help, part 2', 'sceglierne la porta nell''elenco', 'choose its port in the list', 'seinen Port in der Liste');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (195, 'frmSerial help, part 3', 'e indicarne il modello,', 'and its model,', 'und sein Modell wählen,');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (196, 'frmSerial help, part 4', 'quindi premere Configura.', 'then press Configure.', 'dann auf Konfigurieren klicken.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (197, 'frmReport.lblTitle', 'Report operazioni eseguite', 'Operations report', 'Vorgangsbericht');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (198, 'start date', 'Data inizio', 'Start date', 'Startdatum');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (199, 'expiry date', 'Data scadenza', 'Expiry date', 'Ablaufdatum');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (200, 'nights', 'Notti', 'Nights', 'Nächte');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (201, 'expiry time', 'Ora scadenza', 'Expiry time', 'Ablaufzeit');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (202, 'unused: unlimited access', 'Accessi illimitati', 'Unlimited access', 'Unbegrenzter Zugang');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (203, 'frmCheckOut room label', 'Valida per la camera', 'Valid for room', 'Gültig für Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (204, 'credits', 'Crediti', 'Credits', 'Guthaben');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (205, 'frmDetails.lblTitle', 'Dettagli tessera', 'Card details', 'Kartendetails');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (206, 'frmDetails room label', 'Valida per la camera', 'Valid for room', 'Gültig für Zimmer');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (207, 'room generation range error', 'Numerazione non valida: numeri oltre l''ultima camera, max 128 camere per piano.', 'Invalid numbering: use numbers after the last room, at most 128 rooms per floor.', 'Ungültige Nummern: nach dem letzten Zimmer, höchstens 128 Zimmer je Etage.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (208, 'frmMaster load error', 'Lettura dei dati della tessera master non riuscita.', 'Could not read the master card data.', 'Die Daten der Masterkarte konnten nicht gelesen werden.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (209, 'frmReport filter: all', 'Tutte le operazioni', 'All operations', 'Alle Vorgänge');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (210, 'frmReport filter button', 'Filtri', 'Filters', 'Filter');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (211, 'unexpected error prefix', 'Errore imprevisto:', 'Unexpected error:', 'Unerwarteter Fehler:');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (212, 'floor without rooms', 'Nessuna camera su questo piano.', 'No rooms on this floor.', 'Keine Zimmer auf dieser Etage.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (213, 'frmEmployee erase confirm (+ name ?)', 'Azzerare la tessera di', 'Erase the card of', 'Karte löschen von');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (214, 'master card msg, part 1', 'La tessera master', 'The master card', 'Die Masterkarte');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (215, 'master card msg, part 2', 'non può essere modificata da qui.', 'cannot be changed here.', 'kann hier nicht geändert werden.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (216, 'weekday 0', 'Domenica', 'Sunday', 'Sonntag');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (217, 'weekday 1', 'Lunedì', 'Monday', 'Montag');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (218, 'weekday 2', 'Martedì', 'Tuesday', 'Dienstag');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (219, 'weekday 3', 'Mercoledì', 'Wednesday', 'Mittwoch');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (220, 'weekday 4', 'Giovedì', 'Thursday', 'Donnerstag');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (221, 'weekday 5', 'Venerdì', 'Friday', 'Freitag');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (222, 'weekday 6', 'Sabato', 'Saturday', 'Samstag');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (223, 'frmDataOra.lblTitle', 'Data e ora centralina', 'Control unit date and time', 'Datum und Uhrzeit der Steuereinheit');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (224, 'frmDataOra verify button', 'Verifica', 'Verify', 'Prüfen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (225, 'frmDataOra update button', 'Aggiorna', 'Update', 'Aktualisieren');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (226, 'frmDataOra current time', 'Ora attuale', 'Current time', 'Aktuelle Zeit');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (227, 'control unit help, part 1', 'Collegare il cavo ARMBus del programmatore', 'Connect the programmer''s ARMBus cable', 'Das ARMBus-Kabel des Programmiergeräts');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (228, 'control unit help, part 2', 'alla presa della centralina 53GA72-TM', 'to the socket of the 53GA72-TM control unit', 'an die Buchse der Steuereinheit 53GA72-TM anschließen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (229, 'frmDataOra help, part 3', 'e premere il pulsante dell''operazione desiderata.', 'and press the button of the desired operation.', 'und die Taste des gewünschten Vorgangs drücken.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (230, 'menu: control unit date', 'Aggiorna data centralina', 'Set control unit date', 'Datum der Steuereinheit stellen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (231, 'control unit wait, part 1', 'Operazione in corso:', 'Operation in progress:', 'Vorgang läuft:');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (232, 'control unit wait, part 2', 'attendere la risposta', 'waiting for the reply', 'Warten auf die Antwort');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (233, 'control unit wait, part 3', 'della centralina...', 'of the control unit...', 'der Steuereinheit...');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (234, 'frmEmployee.lblTitle', 'Personale', 'Staff', 'Personal');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (235, 'frmDetails new expiry date', 'Nuova data di scadenza', 'New expiry date', 'Neues Ablaufdatum');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (236, 'force free room confirm, part 1', 'La camera verrà liberata e le sue tessere ospite rimosse dall''archivio.', 'The room will be freed and its guest cards removed from the database.', 'Das Zimmer wird freigegeben und seine Gastkarten aus der Datenbank entfernt.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (237, 'force free room confirm, part 2', 'Continuare?', 'Continue?', 'Fortfahren?');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (238, 'reserved areas', 'Aree riservate', 'Reserved areas', 'Reservierte Bereiche');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (239, 'card changed on programmer', 'La tessera sul programmatore non è quella letta: ripetere la lettura.', 'The card on the programmer is not the one read: read it again.', 'Die Karte auf dem Programmiergerät ist nicht die gelesene: erneut lesen.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (240, 'door openings (menu, title)', 'Aperture porta', 'Door openings', 'Türöffnungen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (241, 'frmPassaggi download button', 'Scarica aperture porta', 'Download door openings', 'Türöffnungen herunterladen');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (242, 'frmPassaggi file name', 'Nome file', 'File name', 'Dateiname');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (243, 'frmPassaggi help, part 3', 'e premere Scarica aperture porta', 'and press Download door openings', 'und auf Türöffnungen herunterladen klicken,');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (244, 'frmPassaggi help, part 4', 'per salvarle in un file.', 'to save them to a file.', 'um sie in einer Datei zu speichern.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (245, 'no door openings stored', 'Nessuna apertura registrata nella centralina.', 'No door openings stored in the control unit.', 'Keine Türöffnungen in der Steuereinheit gespeichert.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (246, 'door openings saved (+ file)', 'Aperture porta salvate nel file', 'Door openings saved to file', 'Türöffnungen gespeichert in Datei');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (247, 'frmReport export button', 'Esporta', 'Export', 'Exportieren');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (248, 'nothing to export', 'Nessuna operazione da esportare.', 'No operations to export.', 'Keine Vorgänge zum Exportieren.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (249, 'export done (+ folder)', 'Esportazione completata nella cartella', 'Export completed in folder', 'Export abgeschlossen im Ordner');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (250, 'export done (+ file)', '(file', '(file', '(Datei');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (251, 'frmDetails erase confirm, part 1', 'La tessera verrà azzerata', 'The card will be erased', 'Die Karte wird gelöscht');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (252, 'frmDetails erase confirm, part 2', 'e rimossa dall''archivio.', 'and removed from the database.', 'und aus der Datenbank entfernt.');
INSERT INTO LinguaMenu (ID, Oggetto, TestoL1, TestoL2, TestoL3) VALUES (253, 'frmDetails erase confirm, part 3', 'Continuare?', 'Continue?', 'Fortfahren?');

-- Operations (frmMain.operation)
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (1, 'Login', 'Login', 'Anmeldung');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (2, 'Logout', 'Logout', 'Abmeldung');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (3, 'Check-in', 'Check-in', 'Check-in');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (4, 'Check-out', 'Check-out', 'Check-out');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (5, 'Creazione tessera personale', 'Staff card created', 'Personalkarte erstellt');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (6, 'Rimozione tessera personale', 'Staff card removed', 'Personalkarte entfernt');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (7, 'Modifica piani', 'Floors changed', 'Etagen geändert');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (8, 'Modifica aree comuni', 'Common areas changed', 'Gemeinschaftsbereiche geändert');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (9, 'Modifica accessi a pagamento', 'Paid accesses changed', 'Kostenpflichtige Zugänge geändert');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (10, 'Generazione camere', 'Rooms generated', 'Zimmer erzeugt');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (11, 'Modifica scadenza', 'Expiry changed', 'Ablauf geändert');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (12, 'Check-out forzato', 'Forced check-out', 'Erzwungener Check-out');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (13, 'Modifica aree riservate', 'Reserved areas changed', 'Reservierte Bereiche geändert');
INSERT INTO IDOps (IDOp, nomeL1, nomeL2, nomeL3) VALUES (14, 'Azzeramento tessera', 'Card erased', 'Karte gelöscht');

-- Card types: guest and booking are clients; blank, master, unused, blocked and remote are special
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (0, 'Tessera vuota', 'Blank card', 'Leere Karte', 1, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (1, 'Cliente', 'Guest', 'Gast', 0, 1);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (2, 'Elettricista', 'Electrician', 'Elektriker', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (3, 'Giardiniere', 'Gardener', 'Gärtner', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (4, 'Medico', 'Doctor', 'Arzt', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (5, 'Prenotazione', 'Booking', 'Reservierung', 0, 1);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (6, 'Master', 'Master', 'Master', 1, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (7, 'Non utilizzata', 'Unused', 'Unbenutzt', 1, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (8, 'Bloccata', 'Blocked', 'Gesperrt', 1, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (9, 'Pulizie', 'Cleaner', 'Reinigung', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (10, 'Factotum', 'Handyman', 'Hausmeister', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (11, 'Amministrazione', 'Administration', 'Verwaltung', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (12, 'Barista', 'Bartender', 'Barkeeper', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (13, 'Portiere', 'Porter', 'Portier', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (14, 'Camerieri', 'Waiter', 'Kellner', 0, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (15, 'Tessera remota', 'Remote card', 'Fernkarte', 1, 0);
INSERT INTO TipoCarte (Tipo, DescrL1, DescrL2, DescrL3, Speciale, isCliente) VALUES (129, 'Cliente', 'Guest', 'Gast', 0, 1);

-- Floors 0 to 15, unused
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (1, '', 0, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (2, '', 1, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (3, '', 2, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (4, '', 3, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (5, '', 4, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (6, '', 5, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (7, '', 6, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (8, '', 7, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (9, '', 8, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (10, '', 9, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (11, '', 10, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (12, '', 11, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (13, '', 12, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (14, '', 13, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (15, '', 14, 0);
INSERT INTO Piani (IDPiano, nome, numPiano, usato) VALUES (16, '', 15, 0);

-- Common areas 1 to 16, unused
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (1, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (2, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (3, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (4, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (5, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (6, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (7, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (8, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (9, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (10, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (11, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (12, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (13, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (14, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (15, '', 0);
INSERT INTO AreeComuni (IDAreaCom, nome, usato) VALUES (16, '', 0);

-- Paid accesses 1 to 8, unused
INSERT INTO Accessi (IDAccScalare, nome, usato) VALUES (1, '', 0);
INSERT INTO Accessi (IDAccScalare, nome, usato) VALUES (2, '', 0);
INSERT INTO Accessi (IDAccScalare, nome, usato) VALUES (3, '', 0);
INSERT INTO Accessi (IDAccScalare, nome, usato) VALUES (4, '', 0);
INSERT INTO Accessi (IDAccScalare, nome, usato) VALUES (5, '', 0);
INSERT INTO Accessi (IDAccScalare, nome, usato) VALUES (6, '', 0);
INSERT INTO Accessi (IDAccScalare, nome, usato) VALUES (7, '', 0);
INSERT INTO Accessi (IDAccScalare, nome, usato) VALUES (8, '', 0);

-- Reserved areas 1 to 16, unused
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (1, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (2, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (3, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (4, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (5, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (6, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (7, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (8, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (9, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (10, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (11, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (12, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (13, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (14, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (15, '', 0);
INSERT INTO AreeGhost (IDAreaCom, nome, usato) VALUES (16, '', 0);

-- Area bitmap: 0-15 common areas 1-16, 16-31 reserved areas 1-16, unused
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (1, '', 0, 0);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (2, '', 0, 1);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (3, '', 0, 2);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (4, '', 0, 3);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (5, '', 0, 4);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (6, '', 0, 5);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (7, '', 0, 6);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (8, '', 0, 7);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (9, '', 0, 8);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (10, '', 0, 9);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (11, '', 0, 10);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (12, '', 0, 11);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (13, '', 0, 12);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (14, '', 0, 13);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (15, '', 0, 14);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (16, '', 0, 15);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (1, '', 0, 16);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (2, '', 0, 17);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (3, '', 0, 18);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (4, '', 0, 19);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (5, '', 0, 20);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (6, '', 0, 21);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (7, '', 0, 22);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (8, '', 0, 23);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (9, '', 0, 24);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (10, '', 0, 25);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (11, '', 0, 26);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (12, '', 0, 27);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (13, '', 0, 28);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (14, '', 0, 29);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (15, '', 0, 30);
INSERT INTO AreeTotali (IDAreaCom, nome, usato, IDbitmap) VALUES (16, '', 0, 31);

-- Paid access credits, one working row
INSERT INTO tmpServScalare (ID) VALUES (1);

COMMIT;
