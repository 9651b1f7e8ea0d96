-- Scores database (strConn): the game counter and one row per recorded two-player game.
CREATE TABLE GameNumber (GameNum INTEGER);
INSERT INTO GameNumber (GameNum) VALUES (1);
CREATE TABLE SinglePlayer (
  GameNum INTEGER, YHP INTEGER, YdmgH INTEGER, YdmgD INTEGER, YDeck TEXT,
  EnemyName TEXT, EHP INTEGER, EdmgH INTEGER, EdmgD INTEGER, EDeck TEXT,
  WentFirst TEXT, Rounds INTEGER, MatchLength TEXT, WinLoss TEXT, forefit TEXT, Date DATETIME);
