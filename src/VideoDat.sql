-- VideoDat.mdb: the film database, a SQLite file read through the OleDb stand-in (stubs/OleDb.vb).
-- Columns as the adapters' SELECTs name them, widths from their parameters' sizes.
CREATE TABLE Titles (IDTitle INTEGER PRIMARY KEY, Title VARCHAR(60), Genre VARCHAR(12), Rating VARCHAR(5));
CREATE TABLE Media (IDMedia INTEGER PRIMARY KEY, IDTitle INTEGER, Media VARCHAR(5), Items VARCHAR(2), SubTitle VARCHAR(6));
CREATE TABLE Info (IDTitle INTEGER PRIMARY KEY, Imdb VARCHAR(7), Director VARCHAR(50), Author VARCHAR(50),
  ScreenWriter VARCHAR(50), [Main Actor one] VARCHAR(50), [Main Actor two] VARCHAR(50),
  [Main Actor three] VARCHAR(50), Length VARCHAR(50));
CREATE TABLE GenreType (GenreType VARCHAR(12) PRIMARY KEY);
CREATE TABLE RatingType (Rating VARCHAR(5) PRIMARY KEY);
CREATE TABLE SubTitleType (SubTitleType VARCHAR(6) PRIMARY KEY);
CREATE TABLE ItemType (ItemType INTEGER PRIMARY KEY);
INSERT INTO GenreType VALUES ('War'), ('Romance'), ('Humor'), ('Action'), ('Drama'), ('Adventure'),
  ('Documentary'), ('Detective'), ('Kids'), ('Horror'), ('Animation'), ('Suspense'), ('Sc.Fiction'),
  ('Musical'), ('Crime'), ('Thriller');
INSERT INTO RatingType VALUES ('*'), ('**'), ('***'), ('****'), ('*****'), ('******');
INSERT INTO SubTitleType VALUES ('None'), ('Dutch'), ('Eng'), ('German'), ('French'), ('Swed'), ('Nor'), ('Other');
INSERT INTO ItemType VALUES (1), (2), (3), (4), (5), (6), (7), (8), (9);
