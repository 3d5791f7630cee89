-- DP.mdb: the app's database (m_strMDB1, the program folder's Temp\DP.mdb), as SQLite.
-- The build runs this file through sqlite3 into bin/<Configuration>/Temp/DP.mdb.

CREATE TABLE tblHel (HL_Num INTEGER NOT NULL, Text TEXT);
INSERT INTO tblHel VALUES (6, '指数：作業の指数を入力します。工賃は指数 × レバーレートで計算されます。');
INSERT INTO tblHel VALUES (7, '工賃：指数から計算されます。直接入力もできます。');
INSERT INTO tblHel VALUES (8, '部品単価：部品１個の価格を入力します。');
INSERT INTO tblHel VALUES (9, '個数：部品の個数を入力します。部品計は部品単価 × 個数です。');

CREATE TABLE M_BI (BNo INTEGER NOT NULL PRIMARY KEY, bui TEXT);
INSERT INTO M_BI VALUES (1, '右');
INSERT INTO M_BI VALUES (2, '左');
INSERT INTO M_BI VALUES (3, '前');
INSERT INTO M_BI VALUES (4, '後');
INSERT INTO M_BI VALUES (5, '左右');

CREATE TABLE M_Sagyo (SNo INTEGER NOT NULL PRIMARY KEY, Sagyo TEXT);
INSERT INTO M_Sagyo VALUES (1, '取替');
INSERT INTO M_Sagyo VALUES (2, '脱着');
INSERT INTO M_Sagyo VALUES (3, '修理');
INSERT INTO M_Sagyo VALUES (4, '板金');
INSERT INTO M_Sagyo VALUES (5, '調整');

CREATE TABLE tblBunrui1 (BNum INTEGER NOT NULL PRIMARY KEY, 分類 TEXT);
INSERT INTO tblBunrui1 VALUES (1, '外装');
INSERT INTO tblBunrui1 VALUES (2, '灯火');
INSERT INTO tblBunrui1 VALUES (3, '足回り');

CREATE TABLE tblBunrui2 (KNum INTEGER NOT NULL PRIMARY KEY, 区分 TEXT, BNum INTEGER REFERENCES tblBunrui1 (BNum));
INSERT INTO tblBunrui2 VALUES (101, 'バンパー', 1);
INSERT INTO tblBunrui2 VALUES (102, 'フェンダー', 1);
INSERT INTO tblBunrui2 VALUES (201, 'ヘッドランプ', 2);
INSERT INTO tblBunrui2 VALUES (202, 'テールランプ', 2);
INSERT INTO tblBunrui2 VALUES (301, 'タイヤ・ホイール', 3);

CREATE TABLE tblBuhin (Code INTEGER NOT NULL PRIMARY KEY, Buhin TEXT, KNum INTEGER REFERENCES tblBunrui2 (KNum));
INSERT INTO tblBuhin VALUES (101001, 'フロントバンパー', 101);
INSERT INTO tblBuhin VALUES (101002, 'リヤバンパー', 101);
INSERT INTO tblBuhin VALUES (101003, 'バンパーモール', 101);
INSERT INTO tblBuhin VALUES (102001, 'フロントフェンダー', 102);
INSERT INTO tblBuhin VALUES (102002, 'フェンダーライナー', 102);
INSERT INTO tblBuhin VALUES (201001, 'ヘッドランプ', 201);
INSERT INTO tblBuhin VALUES (201002, 'フォグランプ', 201);
INSERT INTO tblBuhin VALUES (202001, 'テールランプ', 202);
INSERT INTO tblBuhin VALUES (301001, 'タイヤ', 301);
INSERT INTO tblBuhin VALUES (301002, 'ホイール', 301);

-- 1110 and 1815 are the bumper categories (frmMain lstTKubun_SelectedIndexChanged).
CREATE TABLE TKubunDB (KCode INTEGER NOT NULL PRIMARY KEY, Kubunmei TEXT);
INSERT INTO TKubunDB VALUES (1110, 'フロントバンパー');
INSERT INTO TKubunDB VALUES (1210, 'フード');
INSERT INTO TKubunDB VALUES (1310, 'フロントフェンダー');
INSERT INTO TKubunDB VALUES (1510, 'フロントドア');
INSERT INTO TKubunDB VALUES (1815, 'リヤバンパー');

CREATE TABLE PPKubun (PPNo INTEGER NOT NULL PRIMARY KEY, PPanel TEXT);
INSERT INTO PPKubun VALUES (1, '鋼板');
INSERT INTO PPKubun VALUES (2, '樹脂');
INSERT INTO PPKubun VALUES (3, 'アルミ');

CREATE TABLE PaintDB (Pno INTEGER NOT NULL PRIMARY KEY, Kcode INTEGER REFERENCES TKubunDB (KCode), PPNo INTEGER REFERENCES PPKubun (PPNo), SagyouNaiyou TEXT);
INSERT INTO PaintDB VALUES (1, 1110, 2, 'フロントバンパー');
INSERT INTO PaintDB VALUES (2, 1110, 2, 'フロントバンパー スポイラー付');
INSERT INTO PaintDB VALUES (3, 1210, 1, 'フード');
INSERT INTO PaintDB VALUES (4, 1310, 1, 'フロントフェンダー 右');
INSERT INTO PaintDB VALUES (5, 1310, 1, 'フロントフェンダー 左');
INSERT INTO PaintDB VALUES (6, 1510, 1, 'フロントドア 右');
INSERT INTO PaintDB VALUES (7, 1510, 1, 'フロントドア 左');
INSERT INTO PaintDB VALUES (8, 1815, 2, 'リヤバンパー');

CREATE TABLE PPSiz (SNo INTEGER NOT NULL PRIMARY KEY, PSize TEXT);
INSERT INTO PPSiz VALUES (1, '全面');
INSERT INTO PPSiz VALUES (2, '1/2');
INSERT INTO PPSiz VALUES (3, '1/3');
INSERT INTO PPSiz VALUES (4, '部分');

-- The estimate header that setPri writes (tblDpTableAdapter.Update) and reads back (Fill).
CREATE TABLE tblDp (
    DNo TEXT NOT NULL PRIMARY KEY,
    Hdai TEXT,
    HDaiBun TEXT,
    Sday TEXT,
    Rrate INTEGER,
    Prate INTEGER,
    KKB TEXT,
    fKeta INTEGER,
    fRound INTEGER,
    PaintSum INTEGER,
    PaintZairyo INTEGER,
    PaintBump INTEGER,
    PaintGSum INTEGER,
    KSSum INTEGER,
    BSSum INTEGER,
    Ssum INTEGER,
    Knebiki INTEGER,
    Knebikiritu INTEGER,
    NebikiGSum INTEGER,
    Szei INTEGER,
    SZeiGaku INTEGER,
    SZeiRound INTEGER,
    ZKomiSum INTEGER,
    HZSum INTEGER,
    Sum INTEGER,
    Azukari INTEGER,
    Gsum INTEGER,
    Dmemo TEXT,
    flgPsort TEXT,
    flgBsort BOOLEAN,
    Keisyo TEXT,
    Name TEXT,
    Kname TEXT,
    Kno TEXT,
    Kubun BOOLEAN,
    Memo TEXT,
    Sno TEXT,
    Syonendo TEXT,
    Katasiki TEXT,
    SyataiNo TEXT,
    Meka TEXT,
    Syamei TEXT,
    Touroku TEXT,
    Eg TEXT,
    Kg INTEGER,
    KataSitei INTEGER,
    Ruibetu INTEGER,
    YukoDay DATETIME,
    IroNo TEXT,
    IroSyurui TEXT,
    IroID TEXT,
    Koukinou TEXT,
    NyuDay DATETIME,
    Km INTEGER,
    Bikou TEXT,
    kingakuBun TEXT,
    flgJS BOOLEAN
);
