-- BC26.mdb, the program's base: the build creates it beside BurChange.exe when it is absent.
CREATE TABLE achat (Num INTEGER PRIMARY KEY AUTOINCREMENT, DateO DATETIME, Heure TEXT, NBord TEXT, Ordre INTEGER, Devise TEXT, Montant DOUBLE, Cours DOUBLE, MAD DOUBLE, Remarques TEXT);
CREATE TABLE vente (Num INTEGER PRIMARY KEY AUTOINCREMENT, DateO DATETIME, Heure TEXT, NBord TEXT, Ordre INTEGER, Devise TEXT, Montant DOUBLE, Cours DOUBLE, MAD DOUBLE, Remarques TEXT);
CREATE TABLE cession (Num INTEGER PRIMARY KEY AUTOINCREMENT, DateO DATETIME, Heure TEXT, NBord TEXT, Ordre INTEGER, Devise TEXT, Montant DOUBLE, Cours DOUBLE, MAD DOUBLE, Remarques TEXT);
CREATE TABLE etablis (nometab TEXT PRIMARY KEY, Adresse TEXT, ville TEXT, "téléphone" TEXT, faxe TEXT, numautorise TEXT, patente TEXT, CNSS TEXT, IGR TEXT, RC TEXT, "IF" TEXT, Capital TEXT, compte TEXT, ICE TEXT);
CREATE TABLE tmpD (Ordre INTEGER PRIMARY KEY, Devise TEXT, Dat1 DATETIME, Achat DOUBLE, CoursA DOUBLE);
CREATE TABLE tmpD1 (Devise TEXT, CoursA TEXT, CoursV TEXT);
CREATE TABLE tmpAV (Ordre INTEGER PRIMARY KEY, Devise TEXT, MontantA DOUBLE, MADA DOUBLE, MontantV DOUBLE, MADV DOUBLE, MontantC DOUBLE, MADC DOUBLE);
INSERT INTO etablis (nometab, Adresse, ville) VALUES ('Bureau de change', 'Adresse', 'Ville');
INSERT INTO tmpD (Ordre, Devise, Achat, CoursA) VALUES (0, 'EUR', 0, 0), (1, 'USD', 0, 0), (2, 'CAD', 0, 0), (3, 'GBP', 0, 0), (4, 'GIP', 0, 0), (5, 'CHF', 0, 0), (6, 'DKK', 0, 0), (7, 'SEK', 0, 0), (8, 'NOK', 0, 0), (9, 'SAR', 0, 0), (10, 'KWD', 0, 0), (11, 'AED', 0, 0), (12, 'QAR', 0, 0), (13, 'BHD', 0, 0), (14, 'JPY', 0, 0), (15, 'OMR', 0, 0);
INSERT INTO tmpAV (Ordre, Devise) SELECT Ordre, Devise FROM tmpD;
