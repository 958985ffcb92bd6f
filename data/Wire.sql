-- Wire.mdb: the wire-rope master (JIS G 3525 ropes, fibre core). 線種 is a code: 0 none, 1 A種,
-- 2 B種, 3 C種, 4 G種, 5 特種. 径 and 上層素線径 in mm, 計算断面積 in mm², 切断荷重_SI in kN,
-- 切断荷重_CGS in tf, 単位重量 in kg/m (the unit of the power lines' 重量, which the calculations
-- use in its place).
-- INT and DOUBLE, as Mono.Data.Sqlite reads them as Int32 and Double (Jet's Long and Double);
-- it would read INTEGER as Int64 and REAL as Single.
CREATE TABLE WireData (
    Key INTEGER PRIMARY KEY AUTOINCREMENT,
    No INT,
    種別 TEXT,
    線種 INT,
    径 DOUBLE, 上層素線径 DOUBLE, 計算断面積 DOUBLE,
    切断荷重_SI DOUBLE, 切断荷重_CGS DOUBLE, 単位重量 DOUBLE);

INSERT INTO WireData (No, 種別, 線種, 径, 上層素線径, 計算断面積, 切断荷重_SI, 切断荷重_CGS, 単位重量) VALUES
    (1, '6×19', 4, 10, 0.66, 38.4, 48.5, 4.95, 0.359),
    (2, '6×24', 1, 10, 0.57, 33.4, 46.0, 4.69, 0.338),
    (3, '6×24', 1, 12, 0.69, 48.1, 66.2, 6.75, 0.487),
    (4, '6×24', 1, 16, 0.92, 85.5, 118, 12.0, 0.865),
    (5, '6×24', 1, 20, 1.15, 133.6, 184, 18.8, 1.35),
    (6, '6×19', 2, 14, 0.92, 75.3, 114.5, 11.7, 0.704),
    (7, '6×19', 2, 18, 1.18, 124.4, 189.2, 19.3, 1.163);
