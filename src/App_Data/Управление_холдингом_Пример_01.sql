-- Схема и пример данных базы "Управление холдингом" (SQLite; стоит вместо файла Access).
CREATE TABLE [Menus] (MenuID INTEGER PRIMARY KEY, Tag TEXT, Caption TEXT, ConnectionID INT, TableName TEXT, KeyField TEXT, FormName TEXT);
INSERT INTO [Menus] VALUES
 (1, 'Каталог_Компании', 'Компании', 0, 'ФИРМЫ список', 'idФирма', 'formКомпании'),
 (2, 'Каталог_Сотрудники', 'Сотрудники', 0, 'Сотрудники', 'idКонтЛицо', 'formСотрудники'),
 (3, 'Каталог_Подразделения', 'Подразделения', 0, 'Подразделения', 'idПодразделение', 'formПодразделения'),
 (4, 'Каталог_Должности', 'Должности', 0, 'ОФМ Должности', 'idОФМДолжность', 'formДолжности'),
 (5, 'Каталог_Цели', 'Цели', 0, 'Цели', 'idЦель', 'formЦели'),
 (6, 'Каталог_Функции', 'Функции', 0, 'Функции', 'idФункция', 'formФункции'),
 (7, 'Каталог_Процессы', 'Процессы', 0, 'Процессы', 'idПроцесс', 'formПроцессы'),
 (8, 'Каталог_Контроли', 'Контроли', 0, 'Контроли', 'idКонтроль', 'formКонтроли'),
 (9, 'Каталог_Показатели', 'Показатели', 0, 'Показатели', 'idПоказатель', 'formПоказатели'),
 (10, 'Каталог_Документы', 'Документы (НРД)', 0, 'НРД', 'idНРД', 'formДокументы'),
 (11, 'Каталог_Справочники', 'Справочники (НСИ)', 0, 'НСИ', 'idНСИ', 'formНСИ'),
 (12, 'Каталог_Глоссарий', 'Глоссарий', 0, 'Глоссарий', 'idТермин', 'formГлоссарий'),
 (13, 'Каталог_Доверенности', 'Доверенности', 0, 'ФИРМЫ доверенности_список', 'idДоверенность', ''),
 (14, 'Каталог_Заказы', 'Заказы', 0, 'ЗАКАЗЫ список', 'idЗаказ', ''),
 (15, 'Каталог_Оплата', 'Оплата', 0, 'Оплата', 'idОплата', ''),
 (16, 'Свойства', 'Свойства', 0, 'Свойства', 'idСвойство', ''),
 (17, 'Архив', 'Архив', 0, 'Архив', 'idАрхив', '');

-- Справочники для списков
CREATE TABLE [ОФМСтатус] (idОФМСтатус INTEGER PRIMARY KEY AUTOINCREMENT, ОФМСтатус TEXT);
INSERT INTO [ОФМСтатус] (ОФМСтатус) VALUES ('Действует'), ('Проект'), ('Отменен');
CREATE TABLE [ФирмаСтатус] (idФирмаСтатус INTEGER PRIMARY KEY AUTOINCREMENT, ФирмаСтатус TEXT);
INSERT INTO [ФирмаСтатус] (ФирмаСтатус) VALUES ('Наша компания'), ('Клиент'), ('Поставщик');
CREATE TABLE [Страны] (idФирмаСтрана INTEGER PRIMARY KEY AUTOINCREMENT, Страна TEXT);
INSERT INTO [Страны] (Страна) VALUES ('Россия'), ('Беларусь');
CREATE TABLE [Города] (idФирмаГород INTEGER PRIMARY KEY AUTOINCREMENT, Город TEXT, idФирмаСтрана INTEGER);
INSERT INTO [Города] (Город, idФирмаСтрана) VALUES ('Москва', 1), ('Санкт-Петербург', 1), ('Минск', 2), ('Гомель', 2);
CREATE TABLE [ПравовыеФормы] (idФирмаПравоваяФорма INTEGER PRIMARY KEY AUTOINCREMENT, ПравоваяФорма TEXT);
INSERT INTO [ПравовыеФормы] (ПравоваяФорма) VALUES ('ООО'), ('АО'), ('ИП');
CREATE TABLE [Должности справочник] (idДолжность INTEGER PRIMARY KEY AUTOINCREMENT, Должность TEXT);
INSERT INTO [Должности справочник] (Должность) VALUES ('Генеральный директор'), ('Главный бухгалтер'), ('Менеджер'), ('Кладовщик');
CREATE TABLE [ТипыДокументов] (idТипДокумента INTEGER PRIMARY KEY AUTOINCREMENT, ТипДокумента TEXT);
INSERT INTO [ТипыДокументов] (ТипДокумента) VALUES ('Положение'), ('Регламент'), ('Инструкция');
CREATE TABLE [СпособыУтверждения] (idСпособУтверждения INTEGER PRIMARY KEY AUTOINCREMENT, СпособУтверждения TEXT);
INSERT INTO [СпособыУтверждения] (СпособУтверждения) VALUES ('Приказ'), ('Распоряжение');
CREATE TABLE [МестаХранения] (idМестоХранения INTEGER PRIMARY KEY AUTOINCREMENT, МестоХранения TEXT);
INSERT INTO [МестаХранения] (МестоХранения) VALUES ('Архив офиса'), ('Сервер');

-- Каталоги
CREATE TABLE [ФИРМЫ список] (idФирма INTEGER PRIMARY KEY AUTOINCREMENT, Фирма TEXT, ЮрНазвание TEXT, idФирмаParent INTEGER,
 Телефон TEXT, Факс TEXT, АдресФакт TEXT, АдресЮрид TEXT, WebСайт TEXT, Email TEXT, Комментарий TEXT, Категория TEXT,
 Номер TEXT, Пункт TEXT, idФирмаПравоваяФорма INTEGER, ИНН TEXT, КПП TEXT, СтавкаНДС TEXT, idФирмаСтатус INTEGER,
 idФирмаСтрана INTEGER, idФирмаГород INTEGER, idРуководитель INTEGER, idГлБухгалтер INTEGER,
 БанкБИК TEXT, БанкИмя TEXT, БанкNсчета TEXT, БанкКорСчет TEXT);
INSERT INTO [ФИРМЫ список] (Фирма, ЮрНазвание, idФирмаParent, Телефон, WebСайт, Email, Номер, Пункт, idФирмаПравоваяФорма, ИНН, КПП, СтавкаНДС, idФирмаСтатус, idФирмаСтрана, idФирмаГород, idРуководитель, idГлБухгалтер) VALUES
 ('Холдинг Альфа', 'ООО "Холдинг Альфа"', NULL, '+7(499)111-11-11', 'www.alfa.ru', 'info@alfa.ru', '1', '1', 1, '7701000001', '770101001', '18', 1, 1, 1, 1, 2),
 ('Альфа Логистика', 'АО "Альфа Логистика"', 1, '+7(812)222-22-22', 'www.alfa-log.ru', 'log@alfa.ru', '2', '1', 2, '7801000002', '780101001', '18', 2, 1, 2, 3, NULL),
 ('Бета Минск', 'ООО "Бета"', 1, '+375(17)333-33-33', 'www.beta.by', 'beta@beta.by', '3', '1', 1, '190000003', '', '20', 3, 2, 3, 4, NULL);
CREATE TABLE [Сотрудники] (idКонтЛицо INTEGER PRIMARY KEY AUTOINCREMENT, ФИО TEXT, Фамилия TEXT, Имя TEXT, Отчество TEXT, idДолжность INTEGER,
 ТелефонРаб TEXT, Адрес TEXT, Email TEXT, Примечание TEXT, Описание TEXT, idОФМСтатус INTEGER, idФирма INTEGER, Номер TEXT,
 idПодразделение INTEGER, Категория TEXT, Пункт TEXT);
INSERT INTO [Сотрудники] (ФИО, Фамилия, Имя, Отчество, idДолжность, ТелефонРаб, Email, idОФМСтатус, idФирма, Номер, idПодразделение) VALUES
 ('Иванов Иван', 'Иванов', 'Иван', 'Петрович', 1, '101', 'ivanov@alfa.ru', 1, 1, '1', 1),
 ('Петрова Анна', 'Петрова', 'Анна', 'Сергеевна', 2, '102', 'petrova@alfa.ru', 1, 1, '2', 2),
 ('Сидоров Олег', 'Сидоров', 'Олег', 'Иванович', 3, '201', 'sidorov@alfa.ru', 1, 2, '3', 3),
 ('Козлов Павел', 'Козлов', 'Павел', 'Андреевич', 4, '301', 'kozlov@beta.by', 1, 3, '4', 4);
CREATE TABLE [Подразделения] (idПодразделение INTEGER PRIMARY KEY AUTOINCREMENT, idФирма INTEGER, idОФМСтатус INTEGER, Пункт TEXT, Номер TEXT,
 Подразделение TEXT, КраткоеНазвание TEXT, idПодразделениеParent INTEGER, Категория TEXT, Описание TEXT);
INSERT INTO [Подразделения] (idФирма, idОФМСтатус, Пункт, Номер, Подразделение, КраткоеНазвание, idПодразделениеParent, Описание) VALUES
 (1, 1, '1', '1', 'Дирекция', 'ДИР', NULL, 'Руководство холдинга'),
 (1, 1, '1', '2', 'Бухгалтерия', 'БУХ', 1, 'Учет'),
 (2, 1, '1', '1', 'Склад', 'СКЛ', NULL, 'Складской комплекс'),
 (3, 1, '1', '1', 'Отдел продаж', 'ОП', NULL, 'Продажи');
CREATE TABLE [ОФМ Должности] (idОФМДолжность INTEGER PRIMARY KEY AUTOINCREMENT, idОФМСтатус INTEGER, Номер TEXT, Пункт TEXT, idФирма INTEGER,
 idПодразделение INTEGER, idДолжность INTEGER, idДолжностьParent INTEGER, Категория TEXT, Описание TEXT);
INSERT INTO [ОФМ Должности] (idОФМСтатус, Номер, Пункт, idФирма, idПодразделение, idДолжность, idДолжностьParent, Описание) VALUES
 (1, '1', '1', 1, 1, 1, NULL, 'Руководит холдингом'),
 (1, '2', '1', 1, 2, 2, 1, 'Ведет учет'),
 (1, '1', '1', 2, 3, 4, NULL, 'Учет товаров');
CREATE TABLE [Цели] (idЦель INTEGER PRIMARY KEY AUTOINCREMENT, idФирма INTEGER, idПодразделение INTEGER, idДолжность INTEGER, Цель TEXT,
 idЦельParent INTEGER, Категория TEXT, Номер TEXT, Пункт TEXT, idОФМСтатус INTEGER, Описание TEXT);
INSERT INTO [Цели] (idФирма, idПодразделение, idДолжность, Цель, idЦельParent, Номер, Пункт, idОФМСтатус, Описание) VALUES
 (1, 1, 1, 'Рост выручки', NULL, '1', '1', 1, 'Выручка +10% в год'),
 (1, 2, 2, 'Точный учет', 1, '2', '1', 1, 'Отчетность в срок'),
 (2, 3, 4, 'Быстрая отгрузка', NULL, '1', '1', 1, 'Отгрузка за сутки');
CREATE TABLE [Функции] (idФункция INTEGER PRIMARY KEY AUTOINCREMENT, idФирма INTEGER, Функция TEXT, idПодразделение INTEGER, idДолжность INTEGER,
 Номер TEXT, Пункт TEXT, idОФМСтатус INTEGER, idParent INTEGER, idЦельParent INTEGER, Категория TEXT, Описание TEXT);
INSERT INTO [Функции] (idФирма, Функция, idПодразделение, idДолжность, Номер, Пункт, idОФМСтатус, idParent, idЦельParent, Описание) VALUES
 (1, 'Управление', 1, 1, '1', '1', 1, NULL, 1, 'Общее руководство'),
 (1, 'Бухгалтерский учет', 2, 2, '2', '1', 1, 1, 2, 'Ведение учета'),
 (2, 'Хранение', 3, 4, '1', '1', 1, NULL, 3, 'Хранение товаров');
CREATE TABLE [Процессы] (idПроцесс INTEGER PRIMARY KEY AUTOINCREMENT, idПроцессParent INTEGER, idОФМСтатус INTEGER, idЦель INTEGER, idСотрудник INTEGER,
 Процесс TEXT, Номер TEXT, Пункт TEXT, Категория TEXT, Описание TEXT);
INSERT INTO [Процессы] (idПроцессParent, idОФМСтатус, idЦель, idСотрудник, Процесс, Номер, Пункт, Описание) VALUES
 (NULL, 1, 1, 1, 'Продажи', '1', '1', 'Продажа услуг'),
 (1, 1, 1, 1, 'Заключение договоров', '2', '1', 'Договорная работа'),
 (NULL, 1, 2, 2, 'Закрытие месяца', '1', '1', 'Учетные операции'),
 (NULL, 1, 3, 3, 'Склад', '1', '1', 'Приемка и отгрузка');
CREATE TABLE [Контроли] (idКонтроль INTEGER PRIMARY KEY AUTOINCREMENT, idПроцесс INTEGER, idОФМСтатус INTEGER, idДолжность INTEGER, Контроль TEXT,
 Категория TEXT, Номер TEXT, Пункт TEXT, Описание TEXT);
INSERT INTO [Контроли] (idПроцесс, idОФМСтатус, idДолжность, Контроль, Номер, Пункт, Описание) VALUES
 (1, 1, 1, 'Согласование цены', '1', '1', 'Цена не ниже прайса'),
 (3, 1, 2, 'Сверка остатков', '1', '2', 'Ежемесячно'),
 (4, 1, 4, 'Инвентаризация', '1', '3', 'Ежеквартально');
CREATE TABLE [Показатели] (idПоказатель INTEGER PRIMARY KEY AUTOINCREMENT, idОФМСтатус INTEGER, idФирма INTEGER, idПроцесс INTEGER, idЦель INTEGER,
 Номер TEXT, Пункт TEXT, Категория TEXT, Показатель TEXT, Описание TEXT);
INSERT INTO [Показатели] (idОФМСтатус, idФирма, idПроцесс, idЦель, Номер, Пункт, Показатель, Описание) VALUES
 (1, 1, 1, 1, '1', '1', 'Выручка', 'Рублей в месяц'),
 (1, 1, 3, 2, '1', '2', 'Срок закрытия', 'Дней'),
 (1, 2, 4, 3, '1', '3', 'Время отгрузки', 'Часов');
CREATE TABLE [НРД] (idНРД INTEGER PRIMARY KEY AUTOINCREMENT, idФирма INTEGER, idСпособУтверждения INTEGER, idТипДокумента INTEGER, Номер TEXT,
 Дата DATETIME, Категория TEXT, НРД TEXT, idОФМДолжность INTEGER, idОФМСтатус INTEGER, Описание TEXT);
INSERT INTO [НРД] (idФирма, idСпособУтверждения, idТипДокумента, Номер, Дата, НРД, idОФМДолжность, idОФМСтатус, Описание) VALUES
 (1, 1, 1, 'П-1', '2024-01-15 00:00:00', 'Положение о бухгалтерии', 2, 1, 'Порядок работы бухгалтерии'),
 (1, 2, 2, 'Р-2', '2024-02-01 00:00:00', 'Регламент продаж', 1, 1, 'Порядок продаж'),
 (2, 1, 3, 'И-1', '2024-03-10 00:00:00', 'Инструкция кладовщика', 3, 1, 'Работа склада');
CREATE TABLE [НСИ] (idНСИ INTEGER PRIMARY KEY AUTOINCREMENT, idФирма INTEGER, Дата DATETIME, Номер TEXT, Категория TEXT, НСИ TEXT,
 idДолжность INTEGER, idМестоХранения INTEGER, idОФМСтатус INTEGER, Описание TEXT);
INSERT INTO [НСИ] (idФирма, Дата, Номер, НСИ, idДолжность, idМестоХранения, idОФМСтатус, Описание) VALUES
 (1, '2024-01-20 00:00:00', '1', 'Кабель', 3, 1, 1, 'Классификатор кабелей'),
 (1, '2024-02-05 00:00:00', '2', 'Номенклатура', 2, 2, 1, 'Справочник товаров'),
 (2, '2024-03-12 00:00:00', '1', 'Склады', 4, 2, 1, 'Перечень складов');
CREATE TABLE [Глоссарий] (idТермин INTEGER PRIMARY KEY AUTOINCREMENT, Термин TEXT, Сокращение TEXT, idОФМСтатус INTEGER, Категория TEXT, Описание TEXT);
INSERT INTO [Глоссарий] (Термин, Сокращение, idОФМСтатус, Описание) VALUES
 ('Нормативный документ', 'НРД', 1, 'Документ, устанавливающий правила'),
 ('Справочная информация', 'НСИ', 1, 'Нормативно-справочная информация'),
 ('Организационно-функциональная модель', 'ОФМ', 1, 'Структура, функции и процессы');
CREATE TABLE [ФИРМЫ доверенности_список] (idДоверенность INTEGER PRIMARY KEY AUTOINCREMENT, idФирма INTEGER, Номер INTEGER, ДатаВыдачи DATETIME, Кому TEXT);
INSERT INTO [ФИРМЫ доверенности_список] (idФирма, Номер, ДатаВыдачи, Кому) VALUES
 (1, 1, '2024-01-10 00:00:00', 'Иванов Иван'), (1, 2, '2024-02-10 00:00:00', 'Петрова Анна'), (2, 3, '2024-03-10 00:00:00', 'Сидоров Олег');
CREATE TABLE [ЗАКАЗЫ список] (idЗаказ INTEGER PRIMARY KEY AUTOINCREMENT, Номер TEXT, Дата DATETIME, idПоставщик INTEGER, idЗаказчик INTEGER,
 Сумма REAL, Оплачено REAL, Статус TEXT);
INSERT INTO [ЗАКАЗЫ список] (Номер, Дата, idПоставщик, idЗаказчик, Сумма, Оплачено, Статус) VALUES
 ('1/2024', '2024-04-01 00:00:00', 1, 2, 1000, 0, 'Не оплачен'),
 ('2/2024', '2024-04-15 00:00:00', 1, 3, 500, 500, 'Оплачен');
CREATE TABLE [Оплата] (idОплата INTEGER PRIMARY KEY AUTOINCREMENT, idЗаказ INTEGER, Дата DATETIME, Сумма REAL);
INSERT INTO [Оплата] (idЗаказ, Дата, Сумма) VALUES (1, '2024-04-05 00:00:00', 400), (1, '2024-04-20 00:00:00', 600), (2, '2024-04-16 00:00:00', 500);
CREATE TABLE [Свойства] (idСвойство INTEGER PRIMARY KEY AUTOINCREMENT, MenuID INTEGER, ParentID INTEGER, Свойство TEXT, Значение TEXT);
INSERT INTO [Свойства] (MenuID, ParentID, Свойство, Значение) VALUES
 (1, 1, 'Отрасль', 'Холдинг'), (1, 1, 'Год основания', '2005'), (1, 2, 'Отрасль', 'Логистика'), (1, 3, 'Отрасль', 'Торговля');
CREATE TABLE [Архив] (idАрхив INTEGER PRIMARY KEY AUTOINCREMENT, Дата DATETIME, Документ TEXT, Комментарий TEXT);
INSERT INTO [Архив] (Дата, Документ, Комментарий) VALUES ('2023-12-31 00:00:00', 'Годовой отчет 2023', 'Сдан'), ('2022-12-31 00:00:00', 'Годовой отчет 2022', 'Сдан');

-- Сохраненные запросы (как в файле Access)
CREATE TABLE [Запросы] (Запрос TEXT PRIMARY KEY, SQL TEXT);
INSERT INTO [Запросы] VALUES ('formUpdateStatOrders',
 'UPDATE [ЗАКАЗЫ список] SET Оплачено = (SELECT IFNULL(SUM(Сумма), 0) FROM [Оплата] WHERE idЗаказ = @idЗаказ),
  Статус = CASE WHEN (SELECT IFNULL(SUM(Сумма), 0) FROM [Оплата] WHERE idЗаказ = @idЗаказ) >= Сумма THEN ''Оплачен''
   WHEN (SELECT IFNULL(SUM(Сумма), 0) FROM [Оплата] WHERE idЗаказ = @idЗаказ) > 0 THEN ''Частично оплачен'' ELSE ''Не оплачен'' END
  WHERE idЗаказ = @idЗаказ');

-- Источник отчета
CREATE TABLE [Отчет_Техническое_задание_qry] (SupportID INT, ProjectID INT, IsOn BIT, b_TicketID INT, RatingID INT, UserID INT, StatusID INT,
 Category TEXT, Notes TEXT, DateCreated DATETIME, DateClosed DATETIME, DateModified DATETIME, Исправлено TEXT, Project TEXT, LocalName TEXT,
 UserName TEXT, Status TEXT, Rating TEXT);
INSERT INTO [Отчет_Техническое_задание_qry] VALUES
 (1, 1, 1, 101, 1, 1, 1, 'Ошибка', 'Не сохраняется карточка', '2024-05-01 00:00:00', '2024-05-03 00:00:00', '2024-05-03 00:00:00', 'Да', 'Управление холдингом', 'Карточки', 'Иванов Иван', 'Закрыт', 'Высокий'),
 (2, 1, 1, 102, 2, 2, 2, 'Пожелание', 'Отчет по заказам', '2024-05-10 00:00:00', NULL, '2024-05-12 00:00:00', 'Нет', 'Управление холдингом', 'Отчеты', 'Петрова Анна', 'Открыт', 'Средний');

-- Представления каталогов
CREATE VIEW [Каталог_Компании_SELECT] AS SELECT f.*, s.ФирмаСтатус FROM [ФИРМЫ список] f LEFT JOIN [ФирмаСтатус] s ON s.idФирмаСтатус = f.idФирмаСтатус;
CREATE VIEW [Каталог_Сотрудники_SELECT] AS SELECT t.*, f.Фирма FROM [Сотрудники] t LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Подразделения_SELECT] AS SELECT t.*, f.Фирма FROM [Подразделения] t LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Должности_SELECT] AS SELECT t.*, d.Должность, f.Фирма FROM [ОФМ Должности] t LEFT JOIN [Должности справочник] d ON d.idДолжность = t.idДолжность LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Цели_SELECT] AS SELECT t.*, f.Фирма FROM [Цели] t LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Функции_SELECT] AS SELECT t.*, f.Фирма FROM [Функции] t LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Процессы_SELECT] AS SELECT t.*, c.Цель, c.idФирма FROM [Процессы] t LEFT JOIN [Цели] c ON c.idЦель = t.idЦель;
CREATE VIEW [Каталог_Контроли_SELECT] AS SELECT t.*, p.Процесс, c.idФирма FROM [Контроли] t LEFT JOIN [Процессы] p ON p.idПроцесс = t.idПроцесс LEFT JOIN [Цели] c ON c.idЦель = p.idЦель;
CREATE VIEW [Каталог_Показатели_SELECT] AS SELECT t.*, f.Фирма FROM [Показатели] t LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Документы_SELECT] AS SELECT t.*, f.Фирма FROM [НРД] t LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Справочники_SELECT] AS SELECT t.*, f.Фирма FROM [НСИ] t LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Глоссарий_SELECT] AS SELECT * FROM [Глоссарий];
CREATE VIEW [Каталог_Доверенности_SELECT] AS SELECT t.*, f.Фирма FROM [ФИРМЫ доверенности_список] t LEFT JOIN [ФИРМЫ список] f ON f.idФирма = t.idФирма;
CREATE VIEW [Каталог_Заказы_SELECT] AS SELECT t.*, p.Фирма AS Поставщик, z.Фирма AS Заказчик FROM [ЗАКАЗЫ список] t
 LEFT JOIN [ФИРМЫ список] p ON p.idФирма = t.idПоставщик LEFT JOIN [ФИРМЫ список] z ON z.idФирма = t.idЗаказчик;
CREATE VIEW [Каталог_Оплата_SELECT] AS SELECT t.*, z.Номер AS Заказ FROM [Оплата] t LEFT JOIN [ЗАКАЗЫ список] z ON z.idЗаказ = t.idЗаказ;
CREATE VIEW [Свойства_SELECT] AS SELECT * FROM [Свойства];
CREATE VIEW [Архив_SELECT] AS SELECT * FROM [Архив];

-- Списки полей со списком: первый столбец - код, второй - текст
CREATE VIEW [Combobox_ALL_idОФМСтатус] AS SELECT idОФМСтатус, ОФМСтатус FROM [ОФМСтатус];
CREATE VIEW [Combobox_ALL_idФирма] AS SELECT idФирма, Фирма FROM [ФИРМЫ список];
CREATE VIEW [Combobox_ALL_idФирмаParent] AS SELECT idФирма, Фирма FROM [ФИРМЫ список];
CREATE VIEW [Combobox_ALL_idФирмаСтатус] AS SELECT idФирмаСтатус, ФирмаСтатус FROM [ФирмаСтатус];
CREATE VIEW [Combobox_ALL_idФирмаСтрана] AS SELECT idФирмаСтрана, Страна FROM [Страны];
CREATE VIEW [Combobox_ALL_idФирмаГород] AS SELECT idФирмаГород, Город, idФирмаСтрана FROM [Города];
CREATE VIEW [Combobox_ALL_idФирмаПравоваяФорма] AS SELECT idФирмаПравоваяФорма, ПравоваяФорма FROM [ПравовыеФормы];
CREATE VIEW [Combobox_ALL_idДолжность] AS SELECT idДолжность, Должность FROM [Должности справочник];
CREATE VIEW [Combobox_ALL_idОФМДолжность] AS SELECT t.idОФМДолжность, d.Должность FROM [ОФМ Должности] t LEFT JOIN [Должности справочник] d ON d.idДолжность = t.idДолжность;
CREATE VIEW [Combobox_ALL_idДолжностьParent] AS SELECT * FROM [Combobox_ALL_idОФМДолжность];
CREATE VIEW [Combobox_ALL_idПодразделение] AS SELECT idПодразделение, Подразделение FROM [Подразделения];
CREATE VIEW [Combobox_ALL_idПодразделениеParent] AS SELECT idПодразделение, Подразделение FROM [Подразделения];
CREATE VIEW [Combobox_ALL_idЦель] AS SELECT idЦель, Цель FROM [Цели];
CREATE VIEW [Combobox_ALL_idЦельParent] AS SELECT idЦель, Цель FROM [Цели];
CREATE VIEW [Combobox_ALL_idПроцесс] AS SELECT idПроцесс, Процесс FROM [Процессы];
CREATE VIEW [Combobox_ALL_idПроцессParent] AS SELECT idПроцесс, Процесс FROM [Процессы];
CREATE VIEW [Combobox_ALL_idParent] AS SELECT idФункция, Функция FROM [Функции];
CREATE VIEW [Combobox_ALL_idТипДокумента] AS SELECT idТипДокумента, ТипДокумента FROM [ТипыДокументов];
CREATE VIEW [Combobox_ALL_idСпособУтверждения] AS SELECT idСпособУтверждения, СпособУтверждения FROM [СпособыУтверждения];
CREATE VIEW [Combobox_ALL_idСотрудник] AS SELECT idКонтЛицо, ФИО FROM [Сотрудники];
CREATE VIEW [Combobox_ALL_idМестоХранения] AS SELECT idМестоХранения, МестоХранения FROM [МестаХранения];
CREATE VIEW [Combobox_ALL_idКонтЛицо] AS SELECT idКонтЛицо, ФИО, idФирма FROM [Сотрудники];
