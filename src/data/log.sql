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
-- The subjects (épreuves) the mark sheets and committees choose from.
CREATE TABLE langues (epreuve TEXT COLLATE NOCASE);
-- The statuses of the establishments (public, private, confessional, community).
CREATE TABLE autre (autre TEXT COLLATE NOCASE);
INSERT INTO autre (autre) VALUES ('PU'), ('PR'), ('CA'), ('CL');
