-- Sample update content (stubs/update): a newer ieclone.sql, which adds a 夜间 style.
-- The ieclone database: readstyle holds the reader's styles (color and font are ARGB numbers as
-- text). Run by the OLE DB stand-in (stubs/OleDb) to create ieclone.mdb when it is missing.
CREATE TABLE readstyle (
  id INTEGER PRIMARY KEY AUTOINCREMENT,
  title VARCHAR(250),
  [color] VARCHAR(50),
  [size] VARCHAR(50),
  [font] VARCHAR(50),
  [default] YESNO
);
INSERT INTO readstyle (title, [color], [size], [font], [default]) VALUES ('浅绿', '-7278960', '18', '-16777216', 1);
INSERT INTO readstyle (title, [color], [size], [font], [default]) VALUES ('夜间', '-16777216', '16', '-1', 0);
