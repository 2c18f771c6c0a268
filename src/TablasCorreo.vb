' Tables and columns of the host's database where the e-mail account is kept (schema: Emails.sql).
Module TablasCorreo
    Public Const tbConfiguracion As String = "tbConfiguracion"
    Public Const CONF_USUARIO_CORREO As String = "CONF_USUARIO_CORREO"
    Public Const CONF_CONTRASEÑA_CORREO As String = "CONF_CONTRASEÑA_CORREO"
    Public Const CONF_TIPO As String = "CONF_TIPO"
    Public Const tbConfiguracionServidor As String = "tbConfiguracionServidor"
    Public Const CONFS_SERVIDOR As String = "CONFS_SERVIDOR"
End Module
