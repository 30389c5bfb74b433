-- The schema of 薬膳.mdb and the lookup rows no screen can fill. Foods are entered through the
-- program. The build makes 薬膳.mdb beside the exe from this script when it is missing.

-- ID is given by the program: the next after the highest.
CREATE TABLE 食材データ (
    ID INTEGER PRIMARY KEY,
    食材の大まかな分類 INTEGER,
    食品名 TEXT,
    検索 TEXT,
    性味 TEXT,
    経絡 TEXT,
    食品機能 TEXT,
    適応弁証名 TEXT,
    適応症状 TEXT,
    適応病名 TEXT,
    禁忌弁証名 TEXT,
    注意点 TEXT
);

CREATE TABLE 食材のおおまかな分類 (分類ID INTEGER PRIMARY KEY, 分類名 TEXT);

-- The search windows take SelectedIndex + 1 as 診療科ID, so IDs run 1..N in list order.
CREATE TABLE 診療科目データ (ID INTEGER PRIMARY KEY, 診療科目名 TEXT);

CREATE TABLE 病名登録データ (ID INTEGER PRIMARY KEY AUTOINCREMENT, 診療科ID INTEGER, 登録病名 TEXT);
CREATE TABLE 症状登録データ (ID INTEGER PRIMARY KEY AUTOINCREMENT, 診療科ID INTEGER, 登録症状 TEXT);

-- The food groups of 日本食品標準成分表.
INSERT INTO 食材のおおまかな分類 VALUES
    (1, '穀類'), (2, 'いも及びでん粉類'), (3, '砂糖及び甘味類'), (4, '豆類'), (5, '種実類'),
    (6, '野菜類'), (7, '果実類'), (8, 'きのこ類'), (9, '藻類'), (10, '魚介類'), (11, '肉類'),
    (12, '卵類'), (13, '乳類'), (14, '油脂類'), (15, '菓子類'), (16, 'し好飲料類'),
    (17, '調味料及び香辛料類'), (18, '調理済み流通食品類');

INSERT INTO 診療科目データ VALUES
    (1, '内科'), (2, '呼吸器内科'), (3, '循環器内科'), (4, '消化器内科'), (5, '腎臓内科'),
    (6, '糖尿病内科'), (7, '神経内科'), (8, '心療内科'), (9, '精神科'), (10, '小児科'),
    (11, '外科'), (12, '整形外科'), (13, '皮膚科'), (14, '泌尿器科'), (15, '産婦人科'),
    (16, '眼科'), (17, '耳鼻咽喉科'), (18, '歯科');
