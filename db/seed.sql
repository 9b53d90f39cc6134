-- Code master rows and the settings that the screens need.
INSERT INTO T070CodMst (kbn_name, code_no, code_nm, code_ryaku_nm, sort_no) VALUES
    ('代引送金方法区分', '0', '包括送金', '包括', 1),
    ('代引送金方法区分', '1', '代引', '代引', 2),
    ('代引送金方法区分', '2', '振替口座へ一括送金', '振替一括', 3),
    ('代引送金方法区分', '3', '振替口座へ個別送金', '振替個別', 4),
    ('代引送金方法区分', '4', 'ゆうちょ銀行総合口座', '総合口座', 5),
    ('金融機関種別', '1', '銀行', '銀行', 1),
    ('金融機関種別', '2', '信用金庫', '信金', 2),
    ('金融機関種別', '3', '信用組合', '信組', 3),
    ('金融機関種別', '4', '労働金庫', '労金', 4),
    ('金融機関種別', '5', '農業協同組合', '農協', 5),
    ('口座種別', '1', '普通', '普通', 1),
    ('口座種別', '2', '当座', '当座', 2),
    ('消費税率区分', '2', '標準税率 10%', '10%', 1),
    ('消費税率区分', '1', '軽減税率 8%', '8%', 2)
ON CONFLICT DO NOTHING;

INSERT INTO T070SigStgMst (sig_stg_cd, seq_no, constant01) VALUES ('68', 1, '01')
ON CONFLICT DO NOTHING;

INSERT INTO T070ConvrnPslClaCgoPdt (label_print_shohin_cd, yuubin_bunrui_cd, yubin_sbt) VALUES
    ('00101', '101', '0'),
    ('00102', '102', '0'),
    ('00201', '201', '0')
ON CONFLICT DO NOTHING;

INSERT INTO T021PostalCodeList (psl_num) VALUES ('1000001'), ('1000005'), ('5300001')
ON CONFLICT DO NOTHING;
