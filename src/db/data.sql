-- Starting data: the staff member of the settings' staff code, with no password.
INSERT INTO tanto (kaisya, cd, nm, password, level) VALUES (1, 1, '管理者', 0, 1);
