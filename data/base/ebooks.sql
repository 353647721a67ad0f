-- The e-book catalogue and article reader's database (ebooksConnectionString): schema and a small seed.
-- group_code 1000 is the catalogue's "all books" entry.
CREATE TABLE group_name (num INTEGER PRIMARY KEY, group_name TEXT, group_code INTEGER, dessc TEXT);
INSERT INTO group_name VALUES (1, 'همه کتاب ها', 1000, 'همه گروه ها'), (2, 'ادبیات', 1, 'شعر و داستان'), (3, 'تاریخ', 2, 'تاریخ ایران'), (4, 'علوم', 3, 'دانش عمومی');
CREATE TABLE books_name (num INTEGER PRIMARY KEY, group_name TEXT, group_code INTEGER, book_name TEXT, book_code INTEGER, writer_name TEXT, motarjem_name TEXT, file_type TEXT, [desc] TEXT);
INSERT INTO books_name VALUES
 (1, 'ادبیات', 1, 'دیوان حافظ', 1, 'حافظ شیرازی', '', 'pdf', 'غزلیات حافظ'),
 (2, 'ادبیات', 1, 'گلستان', 2, 'سعدی شیرازی', '', 'pdf', 'حکایت ها'),
 (3, 'ادبیات', 1, 'بوستان', 3, 'سعدی شیرازی', '', 'htm', 'اشعار اخلاقی'),
 (4, 'تاریخ', 2, 'تاریخ بیهقی', 4, 'ابوالفضل بیهقی', '', 'pdf', 'تاریخ غزنویان'),
 (5, 'تاریخ', 2, 'شاهنامه', 5, 'فردوسی', '', 'pdf', 'حماسه ملی'),
 (6, 'علوم', 3, 'کیمیای سعادت', 6, 'غزالی', '', 'pdf', 'اخلاق'),
 (7, 'علوم', 3, 'قانون در طب', 7, 'ابن سینا', 'عبدالرحمن شرفکندی', 'pdf', 'پزشکی');
CREATE TABLE group_name_salamat (num INTEGER PRIMARY KEY, group_name TEXT, group_code INTEGER);
INSERT INTO group_name_salamat VALUES (1, 'تغذیه', 10), (2, 'ورزش', 20), (3, 'خواب', 30);
CREATE TABLE salamat_info (num INTEGER PRIMARY KEY AUTOINCREMENT, title TEXT, [desc] TEXT, group_code TEXT, group_name TEXT);
INSERT INTO salamat_info (title, [desc], group_code, group_name) VALUES
 ('آب کافی', '<p>روزانه <b>هشت لیوان</b> آب بنوشید.</p>', '10', 'تغذیه'),
 ('میوه و سبزی', '<p>هر روز میوه و سبزی تازه بخورید.</p>', '10', 'تغذیه'),
 ('صبحانه', '<p>صبحانه را هرگز حذف نکنید.</p>', '10', 'تغذیه'),
 ('پیاده روی', '<p>روزی <i>سی دقیقه</i> پیاده روی کنید.</p>', '20', 'ورزش'),
 ('نرمش صبحگاهی', '<p>با چند حرکت کششی روز را آغاز کنید.</p>', '20', 'ورزش'),
 ('خواب شبانه', '<p>شب ها هفت تا هشت ساعت بخوابید.</p>', '30', 'خواب');
