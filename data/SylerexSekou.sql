-- SylerexSekou.mdb: the stringing works. Master lists each line; SylerexSekou holds its rows in
-- No order, one per tower, each also holding the span that ends at that tower ("(D)～12" runs
-- from the drum site), and a last row "―(E)―" holding only the span to the engine site.
-- The tower and span values are text, as the maintenance screen writes them.
CREATE TABLE Master (LineName TEXT, ControlCode TEXT);
CREATE TABLE SylerexSekou (
    Key INTEGER PRIMARY KEY AUTOINCREMENT,
    No INT,
    TettouNo TEXT, L1 TEXT, L2 TEXT, L3 TEXT, Shita1 TEXT, Shita2 TEXT,
    NoToNo TEXT, H TEXT, S TEXT, a TEXT, b TEXT,
    ControlCode TEXT);

INSERT INTO Master (LineName, ControlCode) VALUES ('見本送電線 No.12～No.17', '2019/04/15 10:30:12+3221225472');
INSERT INTO SylerexSekou (No, TettouNo, L1, L2, L3, Shita1, Shita2, NoToNo, H, S, a, b, ControlCode) VALUES
    (1, '12', '8.5', '7.0', '7.0', '0', '0', '(D)～12', '15.0', '120.0', '0.0', '0.0', '2019/04/15 10:30:12+3221225472'),
    (2, '13', '8.5', '7.0', '7.0', '0', '0', '12～13', '-8.4', '352.0', '0.0', '0.0', '2019/04/15 10:30:12+3221225472'),
    (3, '14', '9.0', '7.5', '7.5', '15', '30', '13～14', '21.6', '415.5', '180.0', '235.5', '2019/04/15 10:30:12+3221225472'),
    (4, '15', '8.5', '7.0', '7.0', '0', '0', '14～15', '-12.2', '388.0', '0.0', '0.0', '2019/04/15 10:30:12+3221225472'),
    (5, '16', '8.5', '7.0', '7.0', '4', '20', '15～16', '5.8', '402.5', '0.0', '0.0', '2019/04/15 10:30:12+3221225472'),
    (6, '17', '8.5', '7.0', '7.0', '0', '0', '16～17', '-3.0', '376.0', '0.0', '0.0', '2019/04/15 10:30:12+3221225472'),
    (7, '―(E)―', '―', '―', '―', '―', '―', '17～(E)', '-10.5', '95.0', '0.0', '0.0', '2019/04/15 10:30:12+3221225472');
