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
