-- The dictionaries' database (dicsConnectionString): the eleven tables and a few words each way.
CREATE TABLE dic_en_2_farsi (ID INTEGER PRIMARY KEY AUTOINCREMENT, Eng TEXT, Far TEXT);
INSERT INTO dic_en_2_farsi (Eng, Far) VALUES ('book', 'کتاب'), ('bookstore', 'کتاب فروشی'), ('water', 'آب'), ('house', 'خانه'), ('sun', 'خورشید'), ('bread', 'نان'), ('friend', 'دوست');
CREATE TABLE dic_ar2far (ID INTEGER PRIMARY KEY AUTOINCREMENT, ar TEXT, far TEXT);
INSERT INTO dic_ar2far (ar, far) VALUES ('كتاب', 'کتاب'), ('مكتبة', 'کتابخانه'), ('ماء', 'آب'), ('بيت', 'خانه'), ('شمس', 'خورشید');
CREATE TABLE dic_far2ar (ID INTEGER PRIMARY KEY AUTOINCREMENT, far TEXT, ar TEXT);
INSERT INTO dic_far2ar (far, ar) VALUES ('کتاب', 'كتاب'), ('کتابخانه', 'مكتبة'), ('آب', 'ماء'), ('خانه', 'بيت'), ('خورشید', 'شمس');
CREATE TABLE dic_fin2far (ID INTEGER PRIMARY KEY AUTOINCREMENT, fin TEXT, far TEXT);
INSERT INTO dic_fin2far (fin, far) VALUES ('kirja', 'کتاب'), ('kirjasto', 'کتابخانه'), ('vesi', 'آب'), ('talo', 'خانه'), ('aurinko', 'خورشید');
CREATE TABLE dic_fre2far (ID INTEGER PRIMARY KEY AUTOINCREMENT, fre TEXT, far TEXT);
INSERT INTO dic_fre2far (fre, far) VALUES ('livre', 'کتاب'), ('librairie', 'کتاب فروشی'), ('eau', 'آب'), ('maison', 'خانه'), ('soleil', 'خورشید');
CREATE TABLE dic_ger2far (ID INTEGER PRIMARY KEY AUTOINCREMENT, ger TEXT, far TEXT);
INSERT INTO dic_ger2far (ger, far) VALUES ('Buch', 'کتاب'), ('Buchhandlung', 'کتاب فروشی'), ('Wasser', 'آب'), ('Haus', 'خانه'), ('Sonne', 'خورشید');
CREATE TABLE dic_ita2far (ID INTEGER PRIMARY KEY AUTOINCREMENT, ita TEXT, far TEXT);
INSERT INTO dic_ita2far (ita, far) VALUES ('libro', 'کتاب'), ('libreria', 'کتاب فروشی'), ('acqua', 'آب'), ('casa', 'خانه'), ('sole', 'خورشید');
CREATE TABLE dic_spa2far (ID INTEGER PRIMARY KEY AUTOINCREMENT, spa TEXT, far TEXT);
INSERT INTO dic_spa2far (spa, far) VALUES ('libro', 'کتاب'), ('librería', 'کتاب فروشی'), ('agua', 'آب'), ('casa', 'خانه'), ('sol', 'خورشید');
CREATE TABLE dic_swe2far (ID INTEGER PRIMARY KEY AUTOINCREMENT, swe TEXT, far TEXT);
INSERT INTO dic_swe2far (swe, far) VALUES ('bok', 'کتاب'), ('bokhandel', 'کتاب فروشی'), ('vatten', 'آب'), ('hus', 'خانه'), ('sol', 'خورشید');
CREATE TABLE dic_farsi_en_complete (numm INTEGER PRIMARY KEY AUTOINCREMENT, num INTEGER, word TEXT, mean TEXT, [desc] TEXT);
INSERT INTO dic_farsi_en_complete (num, word, mean, [desc]) VALUES (1, 'book', 'کتاب', 'noun'), (2, 'bookcase', 'قفسه کتاب', 'noun'), (3, 'water', 'آب', 'noun'), (4, 'house', 'خانه', 'noun'), (5, 'read', 'خواندن', 'verb');
-- The Leitner cards that the dictionaries add (empty until a word is added).
CREATE TABLE s0 (num INTEGER PRIMARY KEY, word TEXT, pro TEXT, mean TEXT, input_date TEXT, input_time TEXT, last_view_date TEXT, last_view_time TEXT,
 next_view_date TEXT, next_view_time TEXT, pic_path TEXT, sound_path TEXT, avi_path TEXT, [current_user] TEXT, user_code INTEGER, [current_date] TEXT,
 [current_time] TEXT, group_name TEXT, group_code INTEGER, status_name TEXT, status_code INTEGER, word_rtf TEXT, mean_rtf TEXT, pro_rtf TEXT);
