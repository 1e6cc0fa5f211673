-- model\model.ana: the exam archive template; each archives\<EXAM><YEAR>.ana starts as a copy.
CREATE TABLE annee (annee INT PRIMARY KEY);
CREATE TABLE centre (
  N_centre INT PRIMARY KEY,
  c1 TEXT COLLATE NOCASE,
  c2 TEXT COLLATE NOCASE,
  c4 TEXT COLLATE NOCASE,
  examen TEXT COLLATE NOCASE,
  annee TEXT COLLATE NOCASE,
  Tel TEXT COLLATE NOCASE,
  adresse TEXT COLLATE NOCASE,
  localite TEXT COLLATE NOCASE
);
CREATE TABLE mes_liens (lien TEXT COLLATE NOCASE);
CREATE TABLE detail_notes (
  id INT,
  n_etablissement NUMERIC,
  activite TEXT COLLATE NOCASE,
  c1 DOUBLE, c2 DOUBLE, c3 DOUBLE, c4 DOUBLE, c5 DOUBLE,
  r1 DOUBLE, r2 DOUBLE, r3 DOUBLE, r4 DOUBLE, r5 DOUBLE, r6 DOUBLE, r7 DOUBLE, r8 DOUBLE,
  r9 DOUBLE, r10 DOUBLE, r11 DOUBLE, r12 DOUBLE, r13 DOUBLE, r14 DOUBLE, r15 DOUBLE,
  T_comp DOUBLE,
  T_res DOUBLE,
  Total DOUBLE
);

-- The IA, the IA's IEF, and the centres, as the main window's cascading lists show them.
CREATE VIEW r_ia AS SELECT DISTINCT c1 FROM centre ORDER BY c1;
CREATE VIEW r_iden AS SELECT DISTINCT c1, c2 FROM centre ORDER BY c1, c2;
CREATE VIEW r_centre AS SELECT N_centre, c1, c2, c4 FROM centre ORDER BY c2, c4;

INSERT INTO annee (annee) VALUES (2020), (2021), (2022), (2023), (2024), (2025), (2026), (2027), (2028), (2029), (2030);

-- The teachers' base of the IA: committees take their members from it; GERER CONTACTS keeps their contacts.
CREATE TABLE liste_enseignants (
  N_ordre INTEGER PRIMARY KEY AUTOINCREMENT,
  prenom TEXT COLLATE NOCASE, nom TEXT COLLATE NOCASE, nele TEXT COLLATE NOCASE, a TEXT COLLATE NOCASE,
  sexe TEXT COLLATE NOCASE, matricule TEXT COLLATE NOCASE, service TEXT COLLATE NOCASE,
  poste TEXT COLLATE NOCASE, corps TEXT COLLATE NOCASE, grade TEXT COLLATE NOCASE,
  fonction TEXT COLLATE NOCASE, diplome TEXT COLLATE NOCASE, contact TEXT COLLATE NOCASE,
  localite TEXT COLLATE NOCASE, ia TEXT COLLATE NOCASE
);
