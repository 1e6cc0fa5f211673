-- licence.lic: the server path, the licence's expiry date and the years offered at login.
CREATE TABLE chemin (serveur TEXT COLLATE NOCASE);
CREATE TABLE date_licence (fin DATETIME);
CREATE TABLE annee (annee INT PRIMARY KEY);

-- 'c:' is this machine; any other value names the server that holds "zalsatec silver".
INSERT INTO chemin (serveur) VALUES ('c:');
-- The licence ships expired: the activation program renews it.
INSERT INTO date_licence (fin) VALUES ('2020-12-31 00:00:00');
INSERT INTO annee (annee) VALUES (2020), (2021), (2022), (2023), (2024), (2025), (2026), (2027), (2028), (2029), (2030);
