-- The FX database (My.Settings.DatabaseConnectionString_FX): its tables and the rows the screens read.
-- On this machine the build makes the SQLite file Data/fxDatabase.accdb beside the program from this text.

-- Grid column definitions read by skGrid.GridRetuTeigi_Load (system, form file): columns not listed are not shown.
CREATE TABLE T_GridRetuTeigi (
    SystemID     TEXT NOT NULL,
    FormFile     TEXT NOT NULL,
    ColumnName   TEXT NOT NULL,
    HeaderText   TEXT NOT NULL,
    Width        INT  NOT NULL,
    DisplayIndex INT  NOT NULL,
    Visible      INT  NOT NULL,
    PRIMARY KEY (SystemID, FormFile, ColumnName)
);

-- 工事書類選択 (frmTreeview_G2): the attribute rows of Table_KaisouKihon.
INSERT INTO T_GridRetuTeigi VALUES
    ('FX', 'frmTreeview_G2.vb', 't_0020_int000', '工事No', 60, 0, 1),
    ('FX', 'frmTreeview_G2.vb', 't_0036_vch001', '工事名', 200, 1, 1),
    ('FX', 'frmTreeview_G2.vb', 't_0036_vch002', '路線名', 120, 2, 1),
    ('FX', 'frmTreeview_G2.vb', 't_0036_vch003', '工事場所', 120, 3, 1),
    ('FX', 'frmTreeview_G2.vb', 't_0032_dat001', '工期(開始)', 90, 4, 1),
    ('FX', 'frmTreeview_G2.vb', 't_0032_dat002', '工期(終了)', 90, 5, 1),
    ('FX', 'frmTreeview_G2.vb', 't_0032_dat003', '更新日', 90, 6, 1),
    ('FX', 'frmTreeview_G2.vb', 'ID1', 'ID1', 50, 7, 0),
    ('FX', 'frmTreeview_G2.vb', 'ParentID', 'ParentID', 50, 8, 0);

-- 設計書選択 (frmTreeview_GI): the design books of Table_KaisouKihon.
INSERT INTO T_GridRetuTeigi VALUES
    ('LORSANIA', 'frmTreeview_GI.vb', 'T030_L000', '工事No', 60, 0, 1),
    ('LORSANIA', 'frmTreeview_GI.vb', 'T030_A021', '工事名', 200, 1, 1),
    ('LORSANIA', 'frmTreeview_GI.vb', 'T030_A022', '工事名2', 160, 2, 1),
    ('LORSANIA', 'frmTreeview_GI.vb', 'T090_M010', 'フォルダー', 120, 3, 1),
    ('LORSANIA', 'frmTreeview_GI.vb', 'Kubun', 'Kubun', 40, 4, 0);

-- General lookups (T_HanyoDataSet): series (Keiretu), category (Kubun), names and values, in ID order.
CREATE TABLE T_Hanyo (
    ID      INT  NOT NULL PRIMARY KEY,
    Keiretu TEXT NOT NULL,
    Kubun   TEXT NOT NULL,
    Name    TEXT NOT NULL,
    Name2   TEXT NOT NULL,
    Suti    DECIMAL,
    Suti2   DECIMAL,
    Suti3   DECIMAL,
    Biko    TEXT NOT NULL DEFAULT ''
);

-- Photo dialog (frmTreeviewCals): thumbnails a page (Suti rows, Suti2 columns, Suti3 the layout set,
-- Name2 the layout key of m_dicPointSize) for the tree panel and for the selected-photos window.
INSERT INTO T_Hanyo (ID, Keiretu, Kubun, Name, Name2, Suti, Suti2, Suti3) VALUES
    (1, 'frmTreeviewCals', '表示枚数', '4枚', '4枚', 2, 2, 3),
    (2, 'frmTreeviewCals', '表示枚数', '9枚', '9枚', 3, 3, 2),
    (3, 'frmTreeviewCals', '表示枚数', '16枚', '16枚', 4, 4, 1),
    (4, 'frmTreeviewCals', '表示枚数', '25枚', '25枚', 5, 5, 0),
    (11, 'frmTreeviewCals', '表示枚数選択', '4枚', '4枚s', 2, 2, 3),
    (12, 'frmTreeviewCals', '表示枚数選択', '9枚', '9枚s', 3, 3, 2),
    (13, 'frmTreeviewCals', '表示枚数選択', '16枚', '16枚s', 4, 4, 1),
    (14, 'frmTreeviewCals', '表示枚数選択', '25枚', '25枚s', 5, 5, 0);

-- Search fields and attribute captions per データ区分 of a tree node: Name the caption, Name2 the key in the node's Tag.
INSERT INTO T_Hanyo (ID, Keiretu, Kubun, Name, Name2) VALUES
    (21, 'frmTreeviewCals', 'FI写真', '写真ファイル名', 'FileName_Cal'),
    (22, 'frmTreeviewCals', 'FI写真', '写真タイトル', 'PhotoTitle'),
    (23, 'frmTreeviewCals', 'FI写真', '写真区分', '写真区分'),
    (24, 'frmTreeviewCals', 'FI写真', '工種', '工種'),
    (25, 'frmTreeviewCals', 'FI写真', '撮影年月日', '撮影年月日'),
    (31, 'frmTreeviewCals', 'FI写真_参考図', '参考図ファイル名', 'FukaFname'),
    (32, 'frmTreeviewCals', 'FI写真_参考図', '参考図タイトル', 'FukaTitle'),
    (41, 'frmTreeviewCals', 'FI図面', '図面ファイル名', 'FileName_Cal'),
    (42, 'frmTreeviewCals', 'FI図面', '図面名', 'FileNameJ_Cal'),
    (51, 'frmTreeviewCals', 'FI図面_ラスタ', 'ラスタファイル名', 'FileName_Cal'),
    (61, 'frmTreeviewCals', 'Cals写真', '写真ファイル名', 'FileName_Cal');
