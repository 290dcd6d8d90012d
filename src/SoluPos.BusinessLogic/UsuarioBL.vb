Imports System.Configuration
Imports SoluPos.BusinessEntities

Public Class UsuarioBL

    ''' <summary>The companies assigned to the user (by id or login name): idempresa, empresa, flag_default.</summary>
    Public Shared Function empresaPorUsuarios(usuario_id As String) As DataTable
        Return Consultar("SELECT e.idempresa, e.empresa, e.flag_default FROM empresas e JOIN empresa_usuarios eu ON eu.idempresa = e.idempresa WHERE " & Usuario("eu") & " ORDER BY e.idempresa", CStr(usuario_id))
    End Function

    ''' <summary>Whether a group of the session's user (usuario_id: id or login name) has this access to the program.</summary>
    Public Shared Function EsAccesible(programa As General.ePrograma, acceso As Definiciones.eTipoAcceso) As Boolean
        Return Consultar("SELECT 1 FROM erp_acceso a JOIN erp_grupo_usuario gu ON gu.idgrupo = a.idgrupo WHERE " & Usuario("gu") & " AND a.idprograma = @p1 AND a.idtipoacceso = @p2",
                         CStr(ConfigurationManager.AppSettings("usuario_id")), CInt(programa), CInt(acceso)).Rows.Count > 0
    End Function

    ''' <summary>The condition on the user @p0, given by id or by login name (as "USUARIO_EXTERNO").</summary>
    Private Shared Function Usuario(tabla As String) As String
        Return "(" & tabla & ".idusuario::text = @p0 OR " & tabla & ".idusuario IN (SELECT idusuario FROM sys_usuarios WHERE usuario = @p0))"
    End Function

    ''' <summary>The modules that the session's user (usuario_id) may open: idmodulo.</summary>
    Public Shared Function ModulosAccesibles() As DataTable
        Return Consultar("SELECT idmodulo FROM sys_usuarios_modulos WHERE idusuario = @p0 ORDER BY idmodulo", CInt(ConfigurationManager.AppSettings("usuario_id")))
    End Function

End Class
