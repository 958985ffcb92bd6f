-- PowerLine.mdb: the power-line master (ACSR and TACSR of JIS C 3110 construction). サイズ in mm²,
-- 弾性係数_SI in kN/mm², 弾性係数_CGS in 10³ kgf/mm², 線膨張係数 in 10⁻⁶/°C, 合計断面積 in mm²,
-- 直径 in mm, 重量 in kg/m, 張力_SI in kN, 張力_CGS in kgf.
-- INT and DOUBLE, as Mono.Data.Sqlite reads them as Int32 and Double (Jet's Long and Double);
-- it would read INTEGER as Int64 and REAL as Single.
CREATE TABLE PowerLineData (
    Key INTEGER PRIMARY KEY AUTOINCREMENT,
    種別 TEXT,
    サイズ INT,
    弾性係数_SI DOUBLE, 弾性係数_CGS DOUBLE, 線膨張係数 DOUBLE,
    合計断面積 DOUBLE, 直径 DOUBLE, 重量 DOUBLE,
    張力_SI DOUBLE, 張力_CGS INT);

INSERT INTO PowerLineData (種別, サイズ, 弾性係数_SI, 弾性係数_CGS, 線膨張係数, 合計断面積, 直径, 重量, 張力_SI, 張力_CGS) VALUES
    ('ACSR', 160, 82.4, 8.40, 17.8, 196.4, 18.2, 0.735, 68.5, 6980),
    ('ACSR', 240, 82.4, 8.40, 17.8, 297.6, 22.4, 1.110, 100.1, 10210),
    ('ACSR', 330, 78.5, 8.00, 18.9, 379.6, 25.3, 1.320, 107.8, 10990),
    ('ACSR', 410, 78.5, 8.00, 18.9, 480.9, 28.5, 1.673, 136.2, 13890),
    ('ACSR', 610, 68.6, 7.00, 19.3, 691.8, 34.2, 2.320, 174.1, 17750),
    ('ACSR', 810, 61.8, 6.30, 20.8, 870.6, 38.4, 2.700, 183.1, 18670),
    ('TACSR', 410, 78.5, 8.00, 18.9, 480.9, 28.5, 1.673, 132.4, 13500),
    ('TACSR', 610, 68.6, 7.00, 19.3, 691.8, 34.2, 2.320, 170.0, 17340);
