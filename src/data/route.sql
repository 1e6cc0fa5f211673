-- model\route.ana: users, the exams each user may open, and each user's stage per exam and year.
CREATE TABLE utilisateur (
  id INT PRIMARY KEY,
  utilisateur TEXT COLLATE NOCASE,
  mot_passe TEXT COLLATE NOCASE,
  code_admin TEXT COLLATE NOCASE,
  userLevel INT NOT NULL DEFAULT 1,
  limitation TEXT COLLATE NOCASE,
  route TEXT COLLATE NOCASE,
  couleur TEXT COLLATE NOCASE,
  decideur TEXT COLLATE NOCASE,
  id_decideur INT NOT NULL DEFAULT 0,
  etape INT,
  nom TEXT COLLATE NOCASE,
  prenom TEXT COLLATE NOCASE,
  chemin_login_fond TEXT COLLATE NOCASE
);
CREATE TABLE examen (
  id INTEGER PRIMARY KEY AUTOINCREMENT,
  id_user INT,
  examen TEXT COLLATE NOCASE,
  type_examen TEXT COLLATE NOCASE
);
CREATE TABLE userlevel (niveau INT PRIMARY KEY, designation TEXT COLLATE NOCASE);
CREATE TABLE etape (
  id INTEGER PRIMARY KEY AUTOINCREMENT,
  id_user INT,
  examen TEXT COLLATE NOCASE,
  annee INT,
  etape INT
);

-- The first administrator (level 0, every panel); the README gives the password.
INSERT INTO utilisateur (id, utilisateur, mot_passe, code_admin, userLevel, limitation, route, couleur, decideur, id_decideur, etape, nom, prenom)
  VALUES (1, 'ADMIN', 'admin', 'ADMIN', 0, '*', 'c:', '1', 'ADMIN', 1, 1, 'ADMINISTRATEUR', '');
-- The exam list with its types: SIMPLE, A JURY (two groups) or PROFESSIONNEL (orals and written).
INSERT INTO examen (id_user, examen, type_examen) VALUES
  (1, 'CFEE', 'SIMPLE'), (1, 'BFEM', 'SIMPLE'), (1, 'BAC', 'A JURY'),
  (1, 'CAP', 'PROFESSIONNEL'), (1, 'CEAP', 'PROFESSIONNEL'), (1, 'BSC', 'PROFESSIONNEL');
-- The levels the first administrator (0) and new users (1) start with; ADMINISTRER keeps the list.
INSERT INTO userlevel (niveau, designation) VALUES (0, 'ADMINISTRATEUR'), (1, 'UTILISATEUR');
