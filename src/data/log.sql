-- model\log.ana: the activity log and the messages between users.
CREATE TABLE log_utilisateur (
  id INTEGER PRIMARY KEY AUTOINCREMENT,
  interface TEXT COLLATE NOCASE,
  action TEXT COLLATE NOCASE,
  date_action DATETIME,
  utilisateur TEXT COLLATE NOCASE,
  examen TEXT COLLATE NOCASE
);
CREATE TABLE messages (
  id INTEGER PRIMARY KEY AUTOINCREMENT,
  id_contact INT,
  id_destinataire INT,
  message TEXT COLLATE NOCASE,
  date_message DATETIME
);

-- The exam catalogue and the reference lists every exam and year shares (PARAMETRER EXAMEN).
CREATE TABLE liste_examen (
  Examen TEXT COLLATE NOCASE PRIMARY KEY,
  type TEXT COLLATE NOCASE,
  total_points DOUBLE,
  bilan DOUBLE
);
CREATE TABLE autre (autre TEXT COLLATE NOCASE PRIMARY KEY);
CREATE TABLE candidature (N_ordre INTEGER PRIMARY KEY AUTOINCREMENT, candidature TEXT COLLATE NOCASE);
CREATE TABLE langues (N_ordre INTEGER PRIMARY KEY AUTOINCREMENT, epreuve TEXT COLLATE NOCASE, coef DOUBLE);
CREATE TABLE txt_sql (N_ordre INTEGER PRIMARY KEY AUTOINCREMENT, nom TEXT COLLATE NOCASE, code TEXT COLLATE NOCASE, examen TEXT COLLATE NOCASE);
CREATE TABLE section (section TEXT COLLATE NOCASE, "N°" INT PRIMARY KEY);

INSERT INTO liste_examen (Examen, type) VALUES
  ('CFEE', 'SIMPLE'), ('BFEM', 'SIMPLE'), ('BAC', 'A JURY'),
  ('CAP', 'PROFESSIONNEL'), ('CEAP', 'PROFESSIONNEL'), ('BSC', 'PROFESSIONNEL');
INSERT INTO autre (autre) VALUES ('PU'), ('PR'), ('CA'), ('CL');

-- The stamp printed on the diplomas, and the print requests (dossiers) of diplomas and attestations:
-- E requested, V validated by the decider, I printed.
CREATE TABLE cachet (cachet BLOB, id INTEGER PRIMARY KEY AUTOINCREMENT);
INSERT INTO cachet (id) VALUES (1);
CREATE TABLE impressions (
  n_dossier INT PRIMARY KEY,
  date_impression DATETIME, objet TEXT COLLATE NOCASE, etat TEXT COLLATE NOCASE, decideur TEXT COLLATE NOCASE,
  id_decideur INT, utilisateur TEXT COLLATE NOCASE, annee INT, examen TEXT COLLATE NOCASE, n_centre INT,
  id_candidat NUMERIC, type_etat TEXT COLLATE NOCASE, date_validation DATETIME
);
