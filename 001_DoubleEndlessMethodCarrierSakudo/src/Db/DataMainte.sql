-- マスターデータ (ワイヤロープ・笠木と材質・NTタワー) のスキーマと初期データ。
-- 接続文字列の Data Source (DataMainte.db) が無いとき、この SQL から SQLite のファイルを作る。
-- 単位: 径・上層素線径 mm, 計算断面積 mm², 切断荷重_SI kN, 切断荷重_CGS tf, 単位重量 kg/m
--       笠木: 単位重量 kg/m, 断面積 cm², 断面係数 cm³, 許容応力度 N/mm² (SI) と kgf/cm² (CGS), 断面二次半径 cm
--       NTタワー: 支柱幅・補助材間隔・重心位置 cm, 材料重量 kg/m, 断面積 cm², 断面二次モーメント cm⁴, 断面二次半径 cm
BEGIN TRANSACTION;

-- 線種 1:A種 2:B種 3:C種 4:G種 5:特種
CREATE TABLE WireData (
    "Key"        INTEGER PRIMARY KEY AUTOINCREMENT,
    種別         TEXT,
    線種         INTEGER,
    径           DECIMAL,
    上層素線径   DECIMAL,
    計算断面積   DECIMAL,
    切断荷重_SI  DECIMAL,
    切断荷重_CGS DECIMAL,
    単位重量     DECIMAL
);
INSERT INTO WireData VALUES (1, '6×7',  1, 10, 1.11,  38.0,  53.8,  5.49, 0.345);
INSERT INTO WireData VALUES (2, '6×19', 1, 12, 0.80,  55.4,  77.0,  7.85, 0.500);
INSERT INTO WireData VALUES (3, '6×24', 1, 14, 0.70,  65.7,  97.5,  9.94, 0.612);
INSERT INTO WireData VALUES (4, '6×19', 2, 16, 1.07,  98.6, 149.5, 15.24, 0.888);
INSERT INTO WireData VALUES (5, '6×24', 3, 18, 0.90, 108.5, 190.0, 19.37, 1.011);
INSERT INTO WireData VALUES (6, '6×7',  4, 12, 1.33,  54.7,  70.3,  7.17, 0.497);
INSERT INTO WireData VALUES (7, '6×24', 5, 20, 1.00, 134.0, 265.2, 27.04, 1.248);

CREATE TABLE Material (
    ID           INTEGER PRIMARY KEY AUTOINCREMENT,
    MaterialName TEXT
);
INSERT INTO Material VALUES (1, 'SS400');
INSERT INTO Material VALUES (2, 'SM490');
INSERT INTO Material VALUES (3, 'STK400');

CREATE TABLE Kasagi (
    ID                   INTEGER PRIMARY KEY AUTOINCREMENT,
    Name                 TEXT,
    UnitWeight           DECIMAL,
    CrossSection         DECIMAL,
    ModulaOfSectionZv    INTEGER,
    ModulaOfSectionZy    INTEGER,
    CompressiveStressSI  DECIMAL,
    CompressiveStressCGS DECIMAL,
    ShearStressSI        DECIMAL,
    ShearStressCGS       DECIMAL,
    Danmen2RadiusIx      DECIMAL,
    Danmen2RadiusIy      DECIMAL,
    Material             INTEGER REFERENCES Material (ID)
);
INSERT INTO Kasagi VALUES (1, 'H-100×100×6×8',    16.9, 21.59,  76, 27, 156.0, 1600,  90.0,  920, 4.18, 2.49, 1);
INSERT INTO Kasagi VALUES (2, 'H-125×125×6.5×9',  23.6, 30.00, 134, 47, 156.0, 1600,  90.0,  920, 5.29, 3.11, 1);
INSERT INTO Kasagi VALUES (3, 'H-150×150×7×10',   31.1, 39.65, 216, 75, 216.0, 2200, 125.0, 1270, 6.40, 3.77, 2);
INSERT INTO Kasagi VALUES (4, '[-150×75×6.5×10',  18.6, 23.71, 115, 18, 156.0, 1600,  90.0,  920, 6.03, 2.22, 1);
INSERT INTO Kasagi VALUES (5, 'φ139.8×4.5',       15.0, 19.13,  63, 63, 156.0, 1600,  90.0,  920, 4.79, 4.79, 3);

CREATE TABLE NTTower (
    ID                             INTEGER PRIMARY KEY AUTOINCREMENT,
    Name                           TEXT,
    ShityuWidth                    DECIMAL,
    Syuzai                         TEXT,
    Hojyozai                       TEXT,
    HojyozaiSpan                   INTEGER,
    HojyozaiSetAngle               INTEGER,
    ShityuWeight                   INTEGER,
    ShityuPermitCompressOuryokuSI  DECIMAL,
    ShityuPermitCompressOuryokuCGS INTEGER,
    SKDanmenseki                   DECIMAL,
    SKJyuushinPosition             DECIMAL,
    SKDanmen2Moment                DECIMAL,
    SKDanmen2Radius                DECIMAL,
    HojyozaiDanmenseki             DECIMAL,
    HojyozaiDanmen2Radius          DECIMAL,
    HojyozaiLength                 DECIMAL
);
INSERT INTO NTTower VALUES (1, 'NT-30', 30.00, 'L-50×50×6', 'L-30×30×3', 40, 45, 22, 156.0, 1600, 5.644, 1.440, 12.600, 0.98, 1.727, 0.58, 50.0);
INSERT INTO NTTower VALUES (2, 'NT-40', 40.00, 'L-65×65×6', 'L-40×40×3', 50, 45, 30, 156.0, 1600, 7.527, 1.810, 29.400, 1.27, 2.336, 0.79, 64.0);
INSERT INTO NTTower VALUES (3, 'NT-50', 50.00, 'L-75×75×6', 'L-40×40×5', 60, 45, 34, 156.0, 1600, 8.727, 2.060, 46.100, 1.48, 3.755, 0.77, 78.1);

COMMIT;
