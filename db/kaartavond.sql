-- The database that every player's program shares: the player groups, their players, the 52
-- cards and each group's deck. Load it as root: mariadb < db/kaartavond.sql
CREATE DATABASE IF NOT EXISTS kaartavond CHARACTER SET utf8mb4;
USE kaartavond;

-- A player group and its current deal (id_spel), trump card, who has the turn and who must lead.
CREATE TABLE IF NOT EXISTS game_party (
  id_game_party INT AUTO_INCREMENT PRIMARY KEY,
  naam_game_party VARCHAR(100) NOT NULL,
  vuil_matteke INT NOT NULL DEFAULT 0,
  icon_centen INT NOT NULL DEFAULT 0,
  credo VARCHAR(255) NOT NULL DEFAULT '',
  laatste_kaart_op_tafel INT NOT NULL DEFAULT 0,
  laatste_kaart_op_tafel_omdraaien INT NOT NULL DEFAULT 0,
  tafel_plakt INT NOT NULL DEFAULT 0,
  sorteer_hand_automatisch INT NOT NULL DEFAULT 0,
  id_spel INT NOT NULL DEFAULT 0,
  fk_afrik INT NOT NULL DEFAULT 0,
  afrik_open INT NOT NULL DEFAULT 0,
  fk_aan_zet INT NOT NULL DEFAULT 0,
  fk_moet_uitkomen INT NOT NULL DEFAULT 0
);

-- volgorde: 1-4 seats A-D, 5 Pisser 1, 6 Pisser 2, 0 none yet. kaarten_op_tafel: 0 hand closed,
-- 1 current hand open on the table, 2 as dealt. vote_slag, vote_uitkomen: the player voted for.
CREATE TABLE IF NOT EXISTS players (
  id_players INT AUTO_INCREMENT PRIMARY KEY,
  player_naam VARCHAR(100) NOT NULL,
  is_mod INT NOT NULL DEFAULT 0,
  fk_game_party INT NOT NULL,
  volgorde INT NOT NULL DEFAULT 0,
  slagen INT NOT NULL DEFAULT 0,
  kaarten_op_tafel INT NOT NULL DEFAULT 0,
  pisser1_kaarten_gezien INT NOT NULL DEFAULT 0,
  pisser2_kaarten_gezien INT NOT NULL DEFAULT 0,
  vote_slag INT NOT NULL DEFAULT 0,
  vote_uitkomen INT NOT NULL DEFAULT 0
);
-- SHA2 of the player's password; a player given none has the empty password. Added apart, so
-- that a database made before it gets it too.
ALTER TABLE players ADD COLUMN IF NOT EXISTS paswoord CHAR(64) NOT NULL DEFAULT (SHA2('', 256));

-- The 52 cards, named as the card pictures.
CREATE TABLE IF NOT EXISTS kaarten (
  id_kaart INT PRIMARY KEY,
  kaart_naam VARCHAR(30) NOT NULL
);

-- A group's deck, one row per card: its place (1 is the top), the deal it was dealt in, its holder,
-- whether it is still in hand and whether it lies on the table now.
CREATE TABLE IF NOT EXISTS game_party_deck (
  fk_game_party INT NOT NULL,
  fk_kaart INT NOT NULL,
  plaats INT NOT NULL,
  id_spel INT NOT NULL DEFAULT 0,
  fk_player INT NOT NULL DEFAULT 0,
  nog_in_hand INT NOT NULL DEFAULT 0,
  op_tafel INT NOT NULL DEFAULT 0,
  PRIMARY KEY (fk_game_party, fk_kaart)
);

INSERT IGNORE INTO kaarten (id_kaart, kaart_naam) VALUES
  (1,'Harten_2'), (2,'Harten_3'), (3,'Harten_4'), (4,'Harten_5'), (5,'Harten_6'), (6,'Harten_7'), (7,'Harten_8'), (8,'Harten_9'), (9,'Harten_10'), (10,'Harten_Boer'), (11,'Harten_Dame'), (12,'Harten_Heer'), (13,'Harten_Aas'),
  (14,'Klaveren_2'), (15,'Klaveren_3'), (16,'Klaveren_4'), (17,'Klaveren_5'), (18,'Klaveren_6'), (19,'Klaveren_7'), (20,'Klaveren_8'), (21,'Klaveren_9'), (22,'Klaveren_10'), (23,'Klaveren_Boer'), (24,'Klaveren_Dame'), (25,'Klaveren_Heer'), (26,'Klaveren_Aas'),
  (27,'Ruiten_2'), (28,'Ruiten_3'), (29,'Ruiten_4'), (30,'Ruiten_5'), (31,'Ruiten_6'), (32,'Ruiten_7'), (33,'Ruiten_8'), (34,'Ruiten_9'), (35,'Ruiten_10'), (36,'Ruiten_Boer'), (37,'Ruiten_Dame'), (38,'Ruiten_Heer'), (39,'Ruiten_Aas'),
  (40,'Schoppen_2'), (41,'Schoppen_3'), (42,'Schoppen_4'), (43,'Schoppen_5'), (44,'Schoppen_6'), (45,'Schoppen_7'), (46,'Schoppen_8'), (47,'Schoppen_9'), (48,'Schoppen_10'), (49,'Schoppen_Boer'), (50,'Schoppen_Dame'), (51,'Schoppen_Heer'), (52,'Schoppen_Aas');

CREATE USER IF NOT EXISTS 'kaartavond'@'localhost' IDENTIFIED BY 'YOUR_DB_PASSWORD';
CREATE USER IF NOT EXISTS 'kaartavond'@'%' IDENTIFIED BY 'YOUR_DB_PASSWORD';
GRANT SELECT, INSERT, UPDATE, DELETE ON kaartavond.* TO 'kaartavond'@'localhost', 'kaartavond'@'%';
