-- The e-mail account (CONF_TIPO: 1 Servidor, 0 Cliente) and its SMTP server.
CREATE TABLE tbConfiguracion (CONF_USUARIO_CORREO TEXT, CONF_CONTRASEÑA_CORREO TEXT, CONF_TIPO INTEGER);
CREATE TABLE tbConfiguracionServidor (CONFS_SERVIDOR TEXT);
