BEGIN;
INSERT INTO booksnew VALUES (5, 'http://reader-app.example/new/5.rar', 'Энциклопедия для детей');
INSERT INTO booksnew VALUES (6, 'http://reader-app.example/new/6.rar', 'Самоучитель английского');
COMMIT;
