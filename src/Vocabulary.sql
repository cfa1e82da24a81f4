-- Schema of the vocabulary database (tables Stacks, Words, Settings).
CREATE TABLE Stacks (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  Name TEXT,
  StackLanguage TEXT,
  Comments TEXT
);
CREATE TABLE Words (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  StackID INTEGER,
  English TEXT,
  Target TEXT,
  ShownBefore INTEGER DEFAULT 0,
  Learned INTEGER DEFAULT 0,
  Mastered INTEGER DEFAULT 0
);
CREATE TABLE Settings (
  L1Name TEXT
);
INSERT INTO Settings (L1Name) VALUES ('English');
