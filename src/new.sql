BEGIN;
CREATE TABLE booksnew (Код INTEGER PRIMARY KEY, Данные TEXT, Название TEXT);
INSERT INTO booksnew VALUES (1, 'http://reader-app.example/new/1.rar', 'Справочник инженера-механика');
INSERT INTO booksnew VALUES (2, 'http://reader-app.example/new/2.rar', 'Основы программирования');
INSERT INTO booksnew VALUES (3, 'http://reader-app.example/new/3.rar', 'История России в датах');
INSERT INTO booksnew VALUES (4, 'http://reader-app.example/new/4.rar', 'Краткий курс физики');
COMMIT;
