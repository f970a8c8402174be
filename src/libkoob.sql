BEGIN;
CREATE TABLE booksnew (Код INTEGER PRIMARY KEY, Данные TEXT, Название TEXT);
INSERT INTO booksnew VALUES (1, 'http://library.example/koob/1.zip', 'Мастер и Маргарита');
INSERT INTO booksnew VALUES (2, 'http://library.example/koob/2.zip', 'Тихий Дон');
INSERT INTO booksnew VALUES (3, 'http://library.example/koob/3.zip', 'Двенадцать стульев');
INSERT INTO booksnew VALUES (4, 'http://library.example/koob/4.zip', 'Белая гвардия');
COMMIT;
