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
CREATE TABLE mes_liens (id INTEGER PRIMARY KEY AUTOINCREMENT, lien TEXT COLLATE NOCASE);
CREATE TABLE chemin (serveur TEXT COLLATE NOCASE);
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

-- The establishments of each centre, its juries, the diploma settings and the special print templates.
CREATE TABLE etablissement (
  N_etablissement NUMERIC PRIMARY KEY,
  nom TEXT COLLATE NOCASE,
  N_centre INT,
  autre TEXT COLLATE NOCASE
);
CREATE TABLE jury (N_ordre INTEGER PRIMARY KEY AUTOINCREMENT, N_centre INT, nom_jury TEXT COLLATE NOCASE);
CREATE TABLE diplome (
  id INTEGER PRIMARY KEY AUTOINCREMENT, N_centre INT, examen TEXT COLLATE NOCASE, annee INT,
  m_option TEXT COLLATE NOCASE, N_arrete TEXT COLLATE NOCASE, Date_arrete DATETIME, Date_pv DATETIME,
  dte_session DATETIME, etat TEXT COLLATE NOCASE, date_ed DATETIME, nom_centre TEXT COLLATE NOCASE,
  aut_valider TEXT COLLATE NOCASE, fait_a TEXT COLLATE NOCASE, ia TEXT COLLATE NOCASE, iden TEXT COLLATE NOCASE,
  type_diplome TEXT COLLATE NOCASE, N_etablissement NUMERIC, valide TEXT COLLATE NOCASE,
  etablissement TEXT COLLATE NOCASE, jury TEXT COLLATE NOCASE
);
CREATE TABLE entete (
  N_ordre INTEGER PRIMARY KEY AUTOINCREMENT,
  Titre TEXT COLLATE NOCASE, matiere TEXT COLLATE NOCASE, N_centre INT, c4 TEXT COLLATE NOCASE,
  e1 TEXT COLLATE NOCASE, e2 TEXT COLLATE NOCASE, e3 TEXT COLLATE NOCASE, e4 TEXT COLLATE NOCASE,
  e5 TEXT COLLATE NOCASE, e6 TEXT COLLATE NOCASE, e7 TEXT COLLATE NOCASE, e8 TEXT COLLATE NOCASE,
  e9 TEXT COLLATE NOCASE, e10 TEXT COLLATE NOCASE, e11 TEXT COLLATE NOCASE, e12 TEXT COLLATE NOCASE,
  e13 TEXT COLLATE NOCASE, e14 TEXT COLLATE NOCASE, e15 TEXT COLLATE NOCASE
);

-- The candidates (candidat), the published results (resultat) and the deliberation's selection
-- (selection): one record of 70 columns each. N_ordre is the candidate's number; n1..n15 and
-- 2n1..2n15 the marks of the first and second group. resultat also keeps id and cem:
-- the candidate's number (N_ordre) and the orientation (code_entete) under the names some of its
-- queries read. The orientation starts at 0 (none), as a Jet number field does.
CREATE TABLE candidat (
  N_ordre NUMERIC NOT NULL PRIMARY KEY,
  N_inscrit INT, N_correction INT, centre INT NOT NULL, jury TEXT COLLATE NOCASE,
  nom TEXT COLLATE NOCASE, prenom TEXT COLLATE NOCASE, ne TEXT COLLATE NOCASE, lieu TEXT COLLATE NOCASE,
  N_etablissement NUMERIC, etablissement TEXT COLLATE NOCASE, autre TEXT COLLATE NOCASE, localite TEXT COLLATE NOCASE,
  eps TEXT COLLATE NOCASE, lv1 TEXT COLLATE NOCASE, lv2 TEXT COLLATE NOCASE,
  Eo TEXT COLLATE NOCASE, Ep TEXT COLLATE NOCASE, Ef TEXT COLLATE NOCASE,
  resultat TEXT COLLATE NOCASE, sexe TEXT COLLATE NOCASE,
  n1 DOUBLE, n2 DOUBLE, n3 DOUBLE, n4 DOUBLE, n5 DOUBLE, n6 DOUBLE, n7 DOUBLE, n8 DOUBLE,
  n9 DOUBLE, n10 DOUBLE, n11 DOUBLE, n12 DOUBLE, n13 DOUBLE, n14 DOUBLE, n15 DOUBLE, total1 DOUBLE,
  "2n1" DOUBLE, "2n2" DOUBLE, "2n3" DOUBLE, "2n4" DOUBLE, "2n5" DOUBLE, "2n6" DOUBLE, "2n7" DOUBLE, "2n8" DOUBLE,
  "2n9" DOUBLE, "2n10" DOUBLE, "2n11" DOUBLE, "2n12" DOUBLE, "2n13" DOUBLE, "2n14" DOUBLE, "2n15" DOUBLE, total2 DOUBLE,
  oral DOUBLE, etat TEXT COLLATE NOCASE, Candidature TEXT COLLATE NOCASE, login TEXT COLLATE NOCASE,
  date_heure DATETIME, diplome TEXT COLLATE NOCASE, matricule TEXT COLLATE NOCASE, code_entete INT DEFAULT 0,
  etape1 DOUBLE, etape2 DOUBLE, etape3 DOUBLE, moy DOUBLE, moy_etape DOUBLE, total_6eme DOUBLE,
  date_modification DATETIME, etat_inistial TEXT COLLATE NOCASE, etat_modifie TEXT COLLATE NOCASE
);
CREATE TABLE resultat (
  N_ordre NUMERIC NOT NULL PRIMARY KEY,
  N_inscrit INT, N_correction INT, centre INT NOT NULL, jury TEXT COLLATE NOCASE,
  nom TEXT COLLATE NOCASE, prenom TEXT COLLATE NOCASE, ne TEXT COLLATE NOCASE, lieu TEXT COLLATE NOCASE,
  N_etablissement NUMERIC, etablissement TEXT COLLATE NOCASE, autre TEXT COLLATE NOCASE, localite TEXT COLLATE NOCASE,
  eps TEXT COLLATE NOCASE, lv1 TEXT COLLATE NOCASE, lv2 TEXT COLLATE NOCASE,
  Eo TEXT COLLATE NOCASE, Ep TEXT COLLATE NOCASE, Ef TEXT COLLATE NOCASE,
  resultat TEXT COLLATE NOCASE, sexe TEXT COLLATE NOCASE,
  n1 DOUBLE, n2 DOUBLE, n3 DOUBLE, n4 DOUBLE, n5 DOUBLE, n6 DOUBLE, n7 DOUBLE, n8 DOUBLE,
  n9 DOUBLE, n10 DOUBLE, n11 DOUBLE, n12 DOUBLE, n13 DOUBLE, n14 DOUBLE, n15 DOUBLE, total1 DOUBLE,
  "2n1" DOUBLE, "2n2" DOUBLE, "2n3" DOUBLE, "2n4" DOUBLE, "2n5" DOUBLE, "2n6" DOUBLE, "2n7" DOUBLE, "2n8" DOUBLE,
  "2n9" DOUBLE, "2n10" DOUBLE, "2n11" DOUBLE, "2n12" DOUBLE, "2n13" DOUBLE, "2n14" DOUBLE, "2n15" DOUBLE, total2 DOUBLE,
  oral DOUBLE, etat TEXT COLLATE NOCASE, Candidature TEXT COLLATE NOCASE, login TEXT COLLATE NOCASE,
  date_heure DATETIME, diplome TEXT COLLATE NOCASE, matricule TEXT COLLATE NOCASE, code_entete INT DEFAULT 0,
  etape1 DOUBLE, etape2 DOUBLE, etape3 DOUBLE, moy DOUBLE, moy_etape DOUBLE, total_6eme DOUBLE,
  date_modification DATETIME, etat_inistial TEXT COLLATE NOCASE, etat_modifie TEXT COLLATE NOCASE,
  id TEXT COLLATE NOCASE AS (N_ordre), cem NUMERIC AS (code_entete)
);
CREATE TABLE selection (
  N_ordre NUMERIC NOT NULL PRIMARY KEY,
  N_inscrit INT, N_correction INT, centre INT NOT NULL, jury TEXT COLLATE NOCASE,
  nom TEXT COLLATE NOCASE, prenom TEXT COLLATE NOCASE, ne TEXT COLLATE NOCASE, lieu TEXT COLLATE NOCASE,
  N_etablissement NUMERIC, etablissement TEXT COLLATE NOCASE, autre TEXT COLLATE NOCASE, localite TEXT COLLATE NOCASE,
  eps TEXT COLLATE NOCASE, lv1 TEXT COLLATE NOCASE, lv2 TEXT COLLATE NOCASE,
  Eo TEXT COLLATE NOCASE, Ep TEXT COLLATE NOCASE, Ef TEXT COLLATE NOCASE,
  resultat TEXT COLLATE NOCASE, sexe TEXT COLLATE NOCASE,
  n1 DOUBLE, n2 DOUBLE, n3 DOUBLE, n4 DOUBLE, n5 DOUBLE, n6 DOUBLE, n7 DOUBLE, n8 DOUBLE,
  n9 DOUBLE, n10 DOUBLE, n11 DOUBLE, n12 DOUBLE, n13 DOUBLE, n14 DOUBLE, n15 DOUBLE, total1 DOUBLE,
  "2n1" DOUBLE, "2n2" DOUBLE, "2n3" DOUBLE, "2n4" DOUBLE, "2n5" DOUBLE, "2n6" DOUBLE, "2n7" DOUBLE, "2n8" DOUBLE,
  "2n9" DOUBLE, "2n10" DOUBLE, "2n11" DOUBLE, "2n12" DOUBLE, "2n13" DOUBLE, "2n14" DOUBLE, "2n15" DOUBLE, total2 DOUBLE,
  oral DOUBLE, etat TEXT COLLATE NOCASE, Candidature TEXT COLLATE NOCASE, login TEXT COLLATE NOCASE,
  date_heure DATETIME, diplome TEXT COLLATE NOCASE, matricule TEXT COLLATE NOCASE, code_entete INT,
  etape1 DOUBLE, etape2 DOUBLE, etape3 DOUBLE, moy DOUBLE, moy_etape DOUBLE, total_6eme DOUBLE,
  date_modification DATETIME, etat_inistial TEXT COLLATE NOCASE, etat_modifie TEXT COLLATE NOCASE
);

-- The establishments with their centre.
CREATE VIEW etab_centre AS
  SELECT etablissement.N_etablissement, etablissement.nom, etablissement.autre, etablissement.N_centre
  FROM etablissement INNER JOIN centre ON etablissement.N_centre = centre.N_centre;

-- BASE ETABLISSEMENTS: the establishments of each IEF by teaching system (1 PRESCOLAIRE, 2 PRIMAIRE,
-- 3 MOYEN, 4 SECONDAIRE), the receiving CEMs or lycées with their places, and the systems.
CREATE TABLE liste_etablissements (
  Iden TEXT COLLATE NOCASE,
  "Code Administratif" NUMERIC,
  "Nom Etablissement" TEXT COLLATE NOCASE,
  statut TEXT COLLATE NOCASE,
  SYSTEME_ENSEIGNEMENT INT
);
CREATE TABLE base_cem (N_ordre INT PRIMARY KEY, cem TEXT COLLATE NOCASE, nb_place INT);
CREATE TABLE systeme (num INT, system_educatif TEXT COLLATE NOCASE);
-- The exam's parameters (PARAMETRER EXAMEN): written and oral subjects with their coefficients, the
-- mark-sheet header made from them, the session record, the juries.
CREATE TABLE ecrit (N_ordre INTEGER PRIMARY KEY AUTOINCREMENT, matiere TEXT COLLATE NOCASE, coef DOUBLE, saisie TEXT COLLATE NOCASE);
CREATE TABLE oral (N_ordre INTEGER PRIMARY KEY AUTOINCREMENT, matiere TEXT COLLATE NOCASE, coef DOUBLE);
CREATE TABLE entete_note (
  e1 TEXT COLLATE NOCASE, e2 TEXT COLLATE NOCASE, e3 TEXT COLLATE NOCASE, e4 TEXT COLLATE NOCASE, e5 TEXT COLLATE NOCASE, e6 TEXT COLLATE NOCASE,
  e7 TEXT COLLATE NOCASE, e8 TEXT COLLATE NOCASE, e9 TEXT COLLATE NOCASE, e10 TEXT COLLATE NOCASE, e11 TEXT COLLATE NOCASE, e12 TEXT COLLATE NOCASE,
  e13 TEXT COLLATE NOCASE, e14 TEXT COLLATE NOCASE, e15 TEXT COLLATE NOCASE, e16 TEXT COLLATE NOCASE, e17 TEXT COLLATE NOCASE, e18 TEXT COLLATE NOCASE,
  e19 TEXT COLLATE NOCASE, e20 TEXT COLLATE NOCASE, e21 TEXT COLLATE NOCASE, e22 TEXT COLLATE NOCASE, e23 TEXT COLLATE NOCASE, e24 TEXT COLLATE NOCASE,
  e25 TEXT COLLATE NOCASE, e26 TEXT COLLATE NOCASE, e27 TEXT COLLATE NOCASE, e28 TEXT COLLATE NOCASE, e29 TEXT COLLATE NOCASE, e30 TEXT COLLATE NOCASE,
  c1 TEXT COLLATE NOCASE, c2 TEXT COLLATE NOCASE, c3 TEXT COLLATE NOCASE, c4 TEXT COLLATE NOCASE, c5 TEXT COLLATE NOCASE, c6 TEXT COLLATE NOCASE,
  c7 TEXT COLLATE NOCASE, c8 TEXT COLLATE NOCASE, c9 TEXT COLLATE NOCASE, c10 TEXT COLLATE NOCASE, c11 TEXT COLLATE NOCASE, c12 TEXT COLLATE NOCASE,
  c13 TEXT COLLATE NOCASE, c14 TEXT COLLATE NOCASE, c15 TEXT COLLATE NOCASE, c16 TEXT COLLATE NOCASE, c17 TEXT COLLATE NOCASE, c18 TEXT COLLATE NOCASE,
  c19 TEXT COLLATE NOCASE, c20 TEXT COLLATE NOCASE, c21 TEXT COLLATE NOCASE, c22 TEXT COLLATE NOCASE, c23 TEXT COLLATE NOCASE, c24 TEXT COLLATE NOCASE,
  c25 TEXT COLLATE NOCASE, c26 TEXT COLLATE NOCASE, c27 TEXT COLLATE NOCASE, c28 TEXT COLLATE NOCASE, c29 TEXT COLLATE NOCASE, c30 TEXT COLLATE NOCASE,
  examen TEXT COLLATE NOCASE
);
CREATE TABLE autre_par_ep (
  N_ordre INTEGER PRIMARY KEY AUTOINCREMENT,
  examen TEXT COLLATE NOCASE, annee INT, examen_date TEXT COLLATE NOCASE, examen_heure TEXT COLLATE NOCASE,
  lieu TEXT COLLATE NOCASE, coordonnateur TEXT COLLATE NOCASE, Adjoint TEXT COLLATE NOCASE
);

-- The linked tables, as Jet keeps them: the linked table's name, the linked file and the table or
-- sheet there (see stubs/OleDb/LinkedTables.vb).
CREATE TABLE linked_tables (name TEXT COLLATE NOCASE PRIMARY KEY, file TEXT COLLATE NOCASE, source TEXT COLLATE NOCASE);
INSERT INTO linked_tables VALUES
  ('lcentre', 'c:\zalsatec silver\transfert\data.ana', 'lcentre'),
  ('ljury', 'c:\zalsatec silver\transfert\data.ana', 'ljury'),
  ('letablissement', 'c:\zalsatec silver\transfert\data.ana', 'letablissement'),
  ('lcandidat', 'c:\zalsatec silver\transfert\data.ana', 'lcandidat'),
  ('lresultat', 'c:\zalsatec silver\transfert\data.ana', 'lresultat'),
  ('etab_candidats', 'c:\zalsatec silver\transfert\etab_candidats.xls', 'etab_candidats'),
  ('jury_candidats', 'c:\zalsatec silver\transfert\jury_candidats.xls', 'jury_candidats');

-- The module sheet of an establishment, staged before its rows go into candidat.
CREATE TABLE _etab_candidats (
  N_ordre INTEGER PRIMARY KEY AUTOINCREMENT,
  nom TEXT COLLATE NOCASE, prenom TEXT COLLATE NOCASE, ne TEXT COLLATE NOCASE, lieu TEXT COLLATE NOCASE,
  eps TEXT COLLATE NOCASE, lv1 TEXT COLLATE NOCASE, lv2 TEXT COLLATE NOCASE, Eo TEXT COLLATE NOCASE,
  Ep TEXT COLLATE NOCASE, Ef TEXT COLLATE NOCASE, resultat TEXT COLLATE NOCASE, sexe TEXT COLLATE NOCASE,
  etat TEXT COLLATE NOCASE, Candidature TEXT COLLATE NOCASE
);

-- STATISTIQUES: the candidates and results being counted (temp_candidat, temp_resultat), one row of
-- counts and rates per establishment (stat), the saved query stat_all that makes them, run by name,
-- and the averages and sample standard deviations of the marks by establishment (moy_etab, ecart_etab).
CREATE TABLE temp_candidat (
  N_ordre NUMERIC NOT NULL PRIMARY KEY,
  N_inscrit INT, N_correction INT, centre INT NOT NULL, jury TEXT COLLATE NOCASE,
  nom TEXT COLLATE NOCASE, prenom TEXT COLLATE NOCASE, ne TEXT COLLATE NOCASE, lieu TEXT COLLATE NOCASE,
  N_etablissement NUMERIC, etablissement TEXT COLLATE NOCASE, autre TEXT COLLATE NOCASE, localite TEXT COLLATE NOCASE,
  eps TEXT COLLATE NOCASE, lv1 TEXT COLLATE NOCASE, lv2 TEXT COLLATE NOCASE,
  Eo TEXT COLLATE NOCASE, Ep TEXT COLLATE NOCASE, Ef TEXT COLLATE NOCASE,
  resultat TEXT COLLATE NOCASE, sexe TEXT COLLATE NOCASE,
  n1 DOUBLE, n2 DOUBLE, n3 DOUBLE, n4 DOUBLE, n5 DOUBLE, n6 DOUBLE, n7 DOUBLE, n8 DOUBLE,
  n9 DOUBLE, n10 DOUBLE, n11 DOUBLE, n12 DOUBLE, n13 DOUBLE, n14 DOUBLE, n15 DOUBLE, total1 DOUBLE,
  "2n1" DOUBLE, "2n2" DOUBLE, "2n3" DOUBLE, "2n4" DOUBLE, "2n5" DOUBLE, "2n6" DOUBLE, "2n7" DOUBLE, "2n8" DOUBLE,
  "2n9" DOUBLE, "2n10" DOUBLE, "2n11" DOUBLE, "2n12" DOUBLE, "2n13" DOUBLE, "2n14" DOUBLE, "2n15" DOUBLE, total2 DOUBLE,
  oral DOUBLE, etat TEXT COLLATE NOCASE, Candidature TEXT COLLATE NOCASE, login TEXT COLLATE NOCASE,
  date_heure DATETIME, diplome TEXT COLLATE NOCASE, matricule TEXT COLLATE NOCASE, code_entete INT,
  etape1 DOUBLE, etape2 DOUBLE, etape3 DOUBLE, moy DOUBLE, moy_etape DOUBLE, total_6eme DOUBLE,
  date_modification DATETIME, etat_inistial TEXT COLLATE NOCASE, etat_modifie TEXT COLLATE NOCASE
);
CREATE TABLE temp_resultat (
  N_ordre NUMERIC NOT NULL PRIMARY KEY,
  N_inscrit INT, N_correction INT, centre INT NOT NULL, jury TEXT COLLATE NOCASE,
  nom TEXT COLLATE NOCASE, prenom TEXT COLLATE NOCASE, ne TEXT COLLATE NOCASE, lieu TEXT COLLATE NOCASE,
  N_etablissement NUMERIC, etablissement TEXT COLLATE NOCASE, autre TEXT COLLATE NOCASE, localite TEXT COLLATE NOCASE,
  eps TEXT COLLATE NOCASE, lv1 TEXT COLLATE NOCASE, lv2 TEXT COLLATE NOCASE,
  Eo TEXT COLLATE NOCASE, Ep TEXT COLLATE NOCASE, Ef TEXT COLLATE NOCASE,
  resultat TEXT COLLATE NOCASE, sexe TEXT COLLATE NOCASE,
  n1 DOUBLE, n2 DOUBLE, n3 DOUBLE, n4 DOUBLE, n5 DOUBLE, n6 DOUBLE, n7 DOUBLE, n8 DOUBLE,
  n9 DOUBLE, n10 DOUBLE, n11 DOUBLE, n12 DOUBLE, n13 DOUBLE, n14 DOUBLE, n15 DOUBLE, total1 DOUBLE,
  "2n1" DOUBLE, "2n2" DOUBLE, "2n3" DOUBLE, "2n4" DOUBLE, "2n5" DOUBLE, "2n6" DOUBLE, "2n7" DOUBLE, "2n8" DOUBLE,
  "2n9" DOUBLE, "2n10" DOUBLE, "2n11" DOUBLE, "2n12" DOUBLE, "2n13" DOUBLE, "2n14" DOUBLE, "2n15" DOUBLE, total2 DOUBLE,
  oral DOUBLE, etat TEXT COLLATE NOCASE, Candidature TEXT COLLATE NOCASE, login TEXT COLLATE NOCASE,
  date_heure DATETIME, diplome TEXT COLLATE NOCASE, matricule TEXT COLLATE NOCASE, code_entete INT,
  etape1 DOUBLE, etape2 DOUBLE, etape3 DOUBLE, moy DOUBLE, moy_etape DOUBLE, total_6eme DOUBLE,
  date_modification DATETIME, etat_inistial TEXT COLLATE NOCASE, etat_modifie TEXT COLLATE NOCASE
);
CREATE TABLE stat (
  Ia TEXT COLLATE NOCASE, Iden TEXT COLLATE NOCASE, Etablissement TEXT COLLATE NOCASE, N_etablissement NUMERIC,
  autre TEXT COLLATE NOCASE, "Inscrit Fille" INT, "Inscrit Garcon" INT, "Total Inscrit" INT, "Present Fille" INT,
  "Present Garcon" INT, "Total Present" INT, "Admis Fille" INT, "Admis Garcon" INT, "Total Admis" INT,
  "Taux Present Fille" DOUBLE, "Taux Present Garcon" DOUBLE, "Taux Present" DOUBLE, "Taux Admis Fille" DOUBLE,
  "Taux Admis Garcon" DOUBLE, "Taux Admis" DOUBLE, nom_stat TEXT COLLATE NOCASE, resultat TEXT COLLATE NOCASE
);
CREATE TABLE saved_queries (name TEXT COLLATE NOCASE PRIMARY KEY, sql TEXT);
INSERT INTO saved_queries (name, sql) VALUES ('stat_all', 'INSERT INTO stat (Ia, Iden, Etablissement, N_etablissement, autre,
  [Inscrit Fille], [Inscrit Garcon], [Present Fille], [Present Garcon], [Admis Fille], [Admis Garcon],
  [Taux Present Fille], [Taux Present Garcon], [Taux Present], [Taux Admis Fille], [Taux Admis Garcon], [Taux Admis])
SELECT Ia, Iden, Etablissement, N_etablissement, autre, i_f, i_g, p_f, p_g, a_f, a_g,
  IIf(i_f > 0, Round(100.0 * p_f / i_f, 2), 0), IIf(i_g > 0, Round(100.0 * p_g / i_g, 2), 0),
  IIf(i_f + i_g > 0, Round(100.0 * (p_f + p_g) / (i_f + i_g), 2), 0),
  IIf(p_f > 0, Round(100.0 * a_f / p_f, 2), 0), IIf(p_g > 0, Round(100.0 * a_g / p_g, 2), 0),
  IIf(p_f + p_g > 0, Round(100.0 * (a_f + a_g) / (p_f + p_g), 2), 0)
FROM (SELECT centre.c1 AS Ia, centre.c2 AS Iden, t.etablissement AS Etablissement, t.N_etablissement, t.autre,
  Sum(IIf(t.sexe = ''F'', 1, 0)) AS i_f, Sum(IIf(t.sexe = ''M'', 1, 0)) AS i_g,
  Sum(IIf(t.sexe = ''F'' AND t.etat <> ''ABSENT(E)'', 1, 0)) AS p_f, Sum(IIf(t.sexe = ''M'' AND t.etat <> ''ABSENT(E)'', 1, 0)) AS p_g,
  (SELECT Count(*) FROM temp_resultat r WHERE r.N_etablissement = t.N_etablissement AND r.sexe = ''F'') AS a_f,
  (SELECT Count(*) FROM temp_resultat r WHERE r.N_etablissement = t.N_etablissement AND r.sexe = ''M'') AS a_g
  FROM temp_candidat t INNER JOIN centre ON t.centre = centre.N_centre
  GROUP BY centre.c1, centre.c2, t.N_etablissement, t.etablissement, t.autre) AS s');
CREATE VIEW moy_etab AS
  SELECT centre.c1 AS Ia, centre.c2 AS Iden, candidat.N_etablissement, candidat.etablissement AS Etablissement, candidat.autre AS Statut,
  Avg(candidat.n1) AS MoyenneDen1, Avg(candidat.n2) AS MoyenneDen2, Avg(candidat.n3) AS MoyenneDen3, Avg(candidat.n4) AS MoyenneDen4, Avg(candidat.n5) AS MoyenneDen5,
  Avg(candidat.n6) AS MoyenneDen6, Avg(candidat.n7) AS MoyenneDen7, Avg(candidat.n8) AS MoyenneDen8, Avg(candidat.n9) AS MoyenneDen9, Avg(candidat.n10) AS MoyenneDen10,
  Avg(candidat.n11) AS MoyenneDen11, Avg(candidat.n12) AS MoyenneDen12, Avg(candidat.n13) AS MoyenneDen13, Avg(candidat.n14) AS MoyenneDen14, Avg(candidat.n15) AS MoyenneDen15,
  Avg(candidat."2n1") AS MoyenneDe2n1, Avg(candidat."2n2") AS MoyenneDe2n2, Avg(candidat."2n3") AS MoyenneDe2n3, Avg(candidat."2n4") AS MoyenneDe2n4, Avg(candidat."2n5") AS MoyenneDe2n5,
  Avg(candidat."2n6") AS MoyenneDe2n6, Avg(candidat."2n7") AS MoyenneDe2n7, Avg(candidat."2n8") AS MoyenneDe2n8, Avg(candidat."2n9") AS MoyenneDe2n9, Avg(candidat."2n10") AS MoyenneDe2n10,
  Avg(candidat."2n11") AS MoyenneDe2n11, Avg(candidat."2n12") AS MoyenneDe2n12, Avg(candidat."2n13") AS MoyenneDe2n13, Avg(candidat."2n14") AS MoyenneDe2n14, Avg(candidat."2n15") AS MoyenneDe2n15
  FROM candidat INNER JOIN centre ON candidat.centre = centre.N_centre
  GROUP BY centre.c1, centre.c2, candidat.N_etablissement, candidat.etablissement, candidat.autre;
CREATE VIEW ecart_etab AS
  SELECT centre.c1 AS Ia, centre.c2 AS Iden, candidat.N_etablissement, candidat.etablissement AS Etablissement, candidat.autre AS Statut,
  StDev(candidat.n1) AS ÉcartTypeDen1, StDev(candidat.n2) AS ÉcartTypeDen2, StDev(candidat.n3) AS ÉcartTypeDen3, StDev(candidat.n4) AS ÉcartTypeDen4, StDev(candidat.n5) AS ÉcartTypeDen5,
  StDev(candidat.n6) AS ÉcartTypeDen6, StDev(candidat.n7) AS ÉcartTypeDen7, StDev(candidat.n8) AS ÉcartTypeDen8, StDev(candidat.n9) AS ÉcartTypeDen9, StDev(candidat.n10) AS ÉcartTypeDen10,
  Count(candidat.n11) AS CompteDen11, StDev(candidat.n12) AS ÉcartTypeDen12, StDev(candidat.n13) AS ÉcartTypeDen13, StDev(candidat.n14) AS ÉcartTypeDen14, StDev(candidat.n15) AS ÉcartTypeDen15,
  StDev(candidat."2n1") AS ÉcartTypeDe2n1, StDev(candidat."2n2") AS ÉcartTypeDe2n2, StDev(candidat."2n3") AS ÉcartTypeDe2n3, StDev(candidat."2n4") AS ÉcartTypeDe2n4, StDev(candidat."2n5") AS ÉcartTypeDe2n5,
  StDev(candidat."2n6") AS ÉcartTypeDe2n6, StDev(candidat."2n7") AS ÉcartTypeDe2n7, StDev(candidat."2n8") AS ÉcartTypeDe2n8, StDev(candidat."2n9") AS ÉcartTypeDe2n9, StDev(candidat."2n10") AS ÉcartTypeDe2n10,
  StDev(candidat."2n11") AS ÉcartTypeDe2n11, StDev(candidat."2n12") AS ÉcartTypeDe2n12, StDev(candidat."2n13") AS ÉcartTypeDe2n13, StDev(candidat."2n14") AS ÉcartTypeDe2n14, StDev(candidat."2n15") AS ÉcartTypeDe2n15
  FROM candidat INNER JOIN centre ON candidat.centre = centre.N_centre
  GROUP BY centre.c1, centre.c2, candidat.N_etablissement, candidat.etablissement, candidat.autre;
CREATE VIEW repartition_diplome AS
  SELECT centre.N_centre, centre.c1, centre.c2, centre.c4, candidat.diplome, Count(*) AS nombre
  FROM candidat INNER JOIN centre ON candidat.centre = centre.N_centre
  GROUP BY centre.N_centre, centre.c1, centre.c2, centre.c4, candidat.diplome;
-- The statistics exports: the sheets of the workbooks copied into stats\ from model\.
INSERT INTO linked_tables VALUES
  ('sortie_stats', 'c:\zalsatec silver\stats\stats.xls', 'stats'),
  ('sortie_moyenne', 'c:\zalsatec silver\stats\moyenne.xls', 'moyenne'),
  ('sortie_ecart_type', 'c:\zalsatec silver\stats\ecart_type.xls', 'ecart_type');
-- The committees: each member is a teacher of liste_enseignants (mon_id = its N_ordre) with a centre,
-- a jury, a post and a subject; and the committee posts.
CREATE TABLE enseignants (
  mon_id INT PRIMARY KEY,
  prenom TEXT COLLATE NOCASE, nom TEXT COLLATE NOCASE, matricule TEXT COLLATE NOCASE,
  service TEXT COLLATE NOCASE, corps TEXT COLLATE NOCASE, grade TEXT COLLATE NOCASE,
  fonction TEXT COLLATE NOCASE, centre INT, jury TEXT COLLATE NOCASE, poste TEXT COLLATE NOCASE,
  place INT, matiere TEXT COLLATE NOCASE, date_convocation TEXT COLLATE NOCASE
);
CREATE TABLE poste ([N°] INTEGER PRIMARY KEY AUTOINCREMENT, poste TEXT COLLATE NOCASE);
-- HOMONYMIES: the candidates registered more than once under the same nom, prénom, date and place of birth.
CREATE VIEW homonymie AS
  SELECT N_ordre, prenom, nom, ne, lieu, sexe, N_etablissement, jury, Eo, centre FROM candidat
  WHERE EXISTS (SELECT 1 FROM candidat c WHERE c.N_ordre <> candidat.N_ordre AND c.nom = candidat.nom
    AND c.prenom = candidat.prenom AND c.ne = candidat.ne AND c.lieu = candidat.lieu)
  ORDER BY nom, prenom, ne, lieu;
-- F_candidats' entry errors: the candidates whose establishment is not one of their centre's.
CREATE VIEW candidats_etablissement AS
  SELECT candidat.centre, candidat.N_ordre, candidat.prenom, candidat.nom, candidat.ne, candidat.lieu, candidat.N_etablissement
  FROM candidat LEFT JOIN etablissement
    ON candidat.N_etablissement = etablissement.N_etablissement AND etablissement.N_centre = candidat.centre
  WHERE etablissement.N_etablissement IS NULL;
