-- galretia's main database (mainConnectionString): schema and a small seed.
CREATE TABLE [user] (num INTEGER PRIMARY KEY, name TEXT, password TEXT);
INSERT INTO [user] VALUES (1, 'مدیر', '1234'), (2, 'کاربر', '5678');

CREATE TABLE alarm_book (num INTEGER PRIMARY KEY, [date] TEXT, [time] TEXT, subject TEXT, user_name TEXT, user_code INTEGER, alarm TEXT);
INSERT INTO alarm_book VALUES
 (1001, '1405/09/24', '09:30', 'جلسه با مشتری', 'مدیر', 1, 'no'),
 (1002, '1405/09/24', '14:00', 'تماس با بانک', 'مدیر', 1, 'no'),
 (1003, '1405/09/25', '10:00', 'بازدید انبار', 'مدیر', 1, 'no'),
 (1004, '1405/09/24', '11:00', 'ارسال گزارش', 'کاربر', 2, 'no');

CREATE TABLE tel_book (num INTEGER PRIMARY KEY, f_name TEXT, l_name TEXT, tel TEXT, fax TEXT, mobile TEXT, tel2 TEXT, p_code TEXT, email TEXT, address TEXT, user_name TEXT, c_time TEXT, c_date TEXT, m_code INTEGER);
INSERT INTO tel_book VALUES
 (1, 'علی', 'رضایی', '02188776655', '', '09121234567', '', '1234567890', 'ali@example.com', 'تهران', 'مدیر', '10:00', '1405/09/01', 101),
 (2, 'مریم', 'احمدی', '02177665544', '', '09351234567', '', '', '', 'کرج', 'مدیر', '11:00', '1405/09/02', 102);

CREATE TABLE salamat_info (num INTEGER PRIMARY KEY AUTOINCREMENT, title TEXT, [desc] TEXT, group_code TEXT, group_name TEXT);
WITH RECURSIVE n(x) AS (SELECT 525 UNION ALL SELECT x + 1 FROM n WHERE x < 1019)
INSERT INTO salamat_info (num, title, [desc], group_code, group_name) SELECT x, 'غزل ' || (x - 524), 'متن غزل شماره ' || (x - 524), '1', 'حافظ' FROM n;

CREATE TABLE send_sms (num INTEGER PRIMARY KEY, mo_name TEXT, datee TEXT, country_code INTEGER, mobile TEXT, persian INTEGER, english INTEGER, message TEXT, status TEXT, st_se_date TEXT, st_se_time TEXT, user_name TEXT, [current_time] TEXT, [current_date] TEXT, send_type TEXT, mo_code INTEGER, err_desc TEXT, sending_pro_num INTEGER, sending_pro_name TEXT, group_name TEXT, group_code INTEGER, mo_lname TEXT);

CREATE TABLE pro_name_list (num INTEGER PRIMARY KEY, pro_name TEXT);
INSERT INTO pro_name_list VALUES (1, 'ارسال گروهی');

CREATE TABLE log_list (ID INTEGER PRIMARY KEY AUTOINCREMENT, num INTEGER, log_date TEXT, action_type TEXT, table_name TEXT, descc TEXT, user_name TEXT, c_date TEXT, c_time TEXT);
INSERT INTO log_list (num, log_date, action_type, table_name, descc, user_name, c_date, c_time) VALUES
 (1, '1405/09/20', 'افزودن', 'alarm_book', 'فرم دفتر قرار : افزودن - num: 1001', 'مدیر', '1405/09/20', '09:00:00'),
 (2, '1405/09/21', 'اصلاح', 'alarm_book', 'فرم دفتر قرار : اصلاح - subject', 'مدیر', '1405/09/21', '10:00:00'),
 (3, '1405/09/22', 'حذف', 'tel_book', 'فرم دفتر تلفن : حذف - num: 3', 'کاربر', '1405/09/22', '11:00:00');
