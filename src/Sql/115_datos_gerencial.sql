-- First-install rows that the BI, sales-management and help-desk windows load: the modules of the
-- App.config user (usuario_id 1) for the application menu (the accounting books and the company's
-- parameters are in 107 and 110).
-- The module ids are the values of General.eModulo.
INSERT INTO sys_usuarios_modulos (idusuario, idmodulo) VALUES
 (1, 21), (1, 22), (1, 26), (1, 28), (1, 29), (1, 30), (1, 31), (1, 33), (1, 37), (1, 47), (1, 49)
ON CONFLICT DO NOTHING;
