-- Stand-in question bank in SQLite's SQL. The real Access bank (Driver_License_Exam.mdb) can't be
-- had, so this one holds placeholder questions, in the tables and column order of the typed
-- DataSet (src/Driver_License_ExamDataSet.Designer.vb). The build runs it through sqlite3 into the
-- SQLite file Driver_License_Exam.mdb beside the program, which stubs/OleDb.vb opens.
CREATE TABLE Categories (Category_ID INTEGER PRIMARY KEY, Category TEXT, Number_in_Exam INTEGER, Num_of_Start INTEGER, Amount_of_Test INTEGER);
CREATE TABLE Exam (ID INTEGER PRIMARY KEY, Category_ID TEXT, Item TEXT, Option_A TEXT, Option_B TEXT, Option_C TEXT, Option_D TEXT, Answer TEXT, Image BLOB);
CREATE TABLE Temp (ID INTEGER, Category_ID TEXT, Item TEXT, Option_A TEXT, Option_B TEXT, Option_C TEXT, Option_D TEXT, Answer TEXT, Image BLOB);

-- The eight chapters: questions in the bank, the first ID, and how many a test draws.
INSERT INTO Categories VALUES
  (1, '第1章', 441, 1, 25), (2, '第2章', 258, 442, 20), (3, '第3章', 239, 700, 20), (4, '第4章', 127, 939, 10),
  (5, '第5章', 142, 1066, 10), (6, '第6章', 64, 1208, 5), (7, '第7章', 49, 1272, 5), (8, '第8章', 55, 1321, 5);

-- Every third question has two options (A or B); the others four, their answers spread over A to D.
-- Every fifth carries a blank placeholder picture (a 1x1 white PNG).
INSERT INTO Exam
WITH RECURSIVE n(ID) AS (SELECT 1 UNION ALL SELECT ID + 1 FROM n WHERE ID < 1375)
SELECT n.ID, c.Category_ID,
  '第' || c.Category_ID || '章 第' || n.ID || '号题（占位题）',
  '第' || n.ID || '号题 选项A', '第' || n.ID || '号题 选项B',
  CASE WHEN n.ID % 3 = 0 THEN NULL ELSE '第' || n.ID || '号题 选项C' END,
  CASE WHEN n.ID % 3 = 0 THEN NULL ELSE '第' || n.ID || '号题 选项D' END,
  CASE WHEN n.ID % 3 = 0 THEN substr('AB', n.ID % 2 + 1, 1) ELSE substr('ABCD', n.ID % 4 + 1, 1) END,
  CASE WHEN n.ID % 5 = 0 THEN X'89504e470d0a1a0a0000000d4948445200000001000000010100000000376ef9240000000a4944415408d76368000000820081dd436af40000000049454e44ae426082' END
FROM n JOIN Categories c ON n.ID BETWEEN c.Num_of_Start AND c.Num_of_Start + c.Number_in_Exam - 1;
