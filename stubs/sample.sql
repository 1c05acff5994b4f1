-- A few rows that the rest of the ERP would have entered.
INSERT INTO vSeRootAndUsers VALUES (1, 'ROOT', 'مدير النظام', NULL), (2, 'salem', 'سالم', NULL);
INSERT INTO posType VALUES (1, 'صالة'), (2, 'توصيل');
INSERT INTO SeLevels VALUES (1, 'عادي'), (2, 'مشرف'), (3, 'مدير');
INSERT INTO rstRestaurant VALUES (1, 'المطعم الرئيسي');
INSERT INTO rstSection VALUES (1, 1, 'الصالة'), (2, 1, 'الحديقة');
INSERT INTO rstTable VALUES (1, 1, 1), (2, 1, 2), (3, 2, 1);
-- Colours as ARGB: Red, Green, Blue.
INSERT INTO rstTableActionType VALUES (1, 'حجز', -65536), (2, 'طلب', -16744448), (3, 'تنظيف', -16776961);
INSERT INTO rstTableAction VALUES
  (1, 101, 1, 1, '2026-12-01 10:00', '2026-12-05 12:00', '01:30', 2, 'شارع الملك 5'),
  (2, 102, 2, 2, '2026-12-02 11:00', '2026-12-06 13:30', '00:45', 1, 'طريق الملكة 7'),
  (3, 103, 3, 3, '2026-12-03 09:15', '2026-12-04 09:30', '00:20', 3, 'شارع الملك 9');
