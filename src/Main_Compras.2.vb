' Controls which ribbon buttons and groups the current user sees on this purchasing form, starts
' the form, reloads settings for the selected company, and opens two child forms. Inicio writes
' the deployment version to the status bar, rewrites the company id setting as a plain integer,
' then calls parametros and valida_usuario in that order. Empresa looks up the company by that
' same setting, copies its fields into application settings under fixed keys, tints the company
' combo, and calls parametros again. The click handlers hand new forms to launchRibbon with this
' form as the first argument.
Imports DevExpress.XtraBars
Imports Mantenimientos.Win
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessEntities.Definiciones
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports Utilitarios

Partial Public Class Main_Compras
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each button is set to Always when UsuarioBL.EsAccesible returns True for its program with
    ''' Acceso access, and to Never otherwise. A ribbon group is shown when at least one of the
    ''' buttons named in its condition is visible. Button assignments must come before the group
    ''' check that reads them, because the checks test the Visibility values just written. For
    ''' example, if TRAN_SOLICITUD is denied but TRAN_SOLICITUD_USUARIO is allowed, rpgSolicitud
    ''' stays visible with only btnSolicitudesUsuario in it.
    ''' </summary>
    Public Sub valida_usuario()
        ' IIf returns Object, and the value is converted back to BarItemVisibility on assignment.
        ' Both branches are constants, so evaluating both costs nothing.
        btnSolicitud.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAN_SOLICITUD, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnSolicitudesUsuario.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAN_SOLICITUD_USUARIO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnAprobacionSolicitud.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAN_APROBACION_SOLICITUD, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnStockMRP.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAN_STOCK_MRP, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnSolicitud.Visibility = BarItemVisibility.Always Or btnSolicitudesUsuario.Visibility = BarItemVisibility.Always Then
            rpgSolicitud.Visible = True
        Else
            rpgSolicitud.Visible = False
        End If

        If btnAprobacionSolicitud.Visibility = BarItemVisibility.Always Then
            rpgAprobacionSolicitud.Visible = True
        Else
            rpgAprobacionSolicitud.Visible = False
        End If

        If btnStockMRP.Visibility = BarItemVisibility.Always Then
            rpgOtros.Visible = True
        Else
            rpgOtros.Visible = False
        End If

        ' rpgCotizaciones depends only on the reception and proforma buttons set in the next two
        ' lines.
        btnRecepcionarSolicitud.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAN_RECEPCION_SOLICITUD, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnProforma.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAN_PROFORMA, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnRecepcionarSolicitud.Visibility = BarItemVisibility.Always Or btnProforma.Visibility = BarItemVisibility.Always Then
            rpgCotizaciones.Visible = True
        Else
            rpgCotizaciones.Visible = False
        End If

        ' btnImportaciones is set here but is not part of the rpgCompras condition. Only direct
        ' purchase, purchase order and user purchase order decide that group.
        btnTranCompraDirecta.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAN_COMPRA_DIRECTA, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnOrdenCompra.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ORDEN_COMPRA, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnOrdenCompraUsuario.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ORDEN_COMPRA_USUARIO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnImportaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.IMPORTACIONES, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnTranCompraDirecta.Visibility = BarItemVisibility.Always Or btnOrdenCompra.Visibility = BarItemVisibility.Always Or btnOrdenCompraUsuario.Visibility = BarItemVisibility.Always Then
            rpgCompras.Visible = True
        Else
            rpgCompras.Visible = False
        End If

        ' btnPackingList is set on its own and is tested by no group condition.
        btnPackingList.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PACKING_LIST, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)

        btnAprobaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.APROBACIONES, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnAprobacionMultiple.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.APROBACION_MULTIPLE, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnAprobacionPPTO.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.APROBACION_PPTO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnBandejaAcuerdos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.BANDEJA_ACUERDOS, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        ' btnDesaprobacionOC is absent from the rpgAprobaciones condition below, so that group is
        ' shown only if one of the other four approval buttons is visible.
        btnDesaprobacionOC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.DESAPROBACION_OC, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnAprobaciones.Visibility = BarItemVisibility.Always Or btnAprobacionMultiple.Visibility = BarItemVisibility.Always Or btnAprobacionPPTO.Visibility = BarItemVisibility.Always Or btnBandejaAcuerdos.Visibility = BarItemVisibility.Always Then
            rpgAprobaciones.Visible = True
        Else
            rpgAprobaciones.Visible = False
        End If

        ' btnAcuerdos is tied to the TRAN_COMPRA program permission, not to an agreements-specific
        ' one.
        btnAcuerdos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TRAN_COMPRA, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnAcuerdos.Visibility = BarItemVisibility.Always Then
            rpgAcuerdos.Visible = True
        Else
            rpgAcuerdos.Visible = False
        End If


        ' rpgAnalisisCompra is visible if any of these three price or analysis buttons is allowed.
        btnHistorialPrecios.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.HISTORIAL_PRECIOS_COMPRA, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnAnalisisCompra.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANALISIS_COMPRA, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btntendencianPrecios.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.TENDENCIA_COMPRAS_DOLARES, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnHistorialPrecios.Visibility = BarItemVisibility.Always Or btnAnalisisCompra.Visibility = BarItemVisibility.Always Or btntendencianPrecios.Visibility = BarItemVisibility.Always Then
            rpgAnalisisCompra.Visible = True
        Else
            rpgAnalisisCompra.Visible = False

        End If

        ' None of these seven report buttons feeds a group condition. Whatever groups hold them
        ' keep the visibility they had before this method ran.
        btnResumenCompras.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RESUMEN_COMPRAS, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnRankingProveedores.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RANKING_PROVEEDORES, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnRankingProductos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.RANKING_PRODUCTOS, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnABC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANALISI_ABC, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnSeguimiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.SEGUIMIENTO_COMPRAS, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnComprasPorFamilia.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.COMPRAS_X_FAMLIA_PRODUCTO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnProcesamientoSCOC.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.PROCESAMIENTO_SC_OC, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)

        ' rpgProveedor mirrors the single supplier maintenance permission.
        btnProveedor.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_PROVEEDOR, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnProveedor.Visibility = BarItemVisibility.Always Then
            rpgProveedor.Visible = True
        Else
            rpgProveedor.Visible = False
        End If

        btnGruposAprobaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GRUPOS_APROBACIONES, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnGrupoAprobadores.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GRUPO_APROBADOR, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnGruposAprobaciones.Visibility = BarItemVisibility.Always Or btnGrupoAprobadores.Visibility = BarItemVisibility.Always Then
            rpgGrupoAprobaciones.Visible = True
        Else
            rpgGrupoAprobaciones.Visible = False
        End If

        ' rpgProductos tests five of these six buttons; btnFamiliaCuentaContable is set but not
        ' checked. btnParametros is keyed to the ANALISIS_PPTO program rather than a parameters
        ' program.
        btnProducto.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_PRODUCTO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnMarca.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_MARCA_PRODUCTO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnFamiliaProductos.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_FAMILIA_PRODUCTO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnFamiliaCuentaContable.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_FAMILIA_CUENTA_CONTABLE, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnUnidadMedida.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_UNIDAD_MEDIDA, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnParametros.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.ANALISIS_PPTO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnProducto.Visibility = BarItemVisibility.Always Or btnMarca.Visibility = BarItemVisibility.Always Or btnFamiliaProductos.Visibility = BarItemVisibility.Always Or btnUnidadMedida.Visibility = BarItemVisibility.Always Or btnParametros.Visibility = BarItemVisibility.Always Then
            rpgProductos.Visible = True
        Else
            rpgProductos.Visible = False
        End If

        btnAlmacen.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_ALMACEN, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnMovimiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_TIPO_MOVIMIENTO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnAlmacen.Visibility = BarItemVisibility.Always Or btnMovimiento.Visibility = BarItemVisibility.Always Then
            rpgAlmacenes.Visible = True
        Else
            rpgAlmacenes.Visible = False
        End If

        ' Only the work area, payment form and delivery place buttons decide rpgAreaTrabajo.
        ' Firmas, exchange rate and import concepts are set here but never tested.
        btnAreasTrabajo.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_AREA_TRABAJO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnFormasPago.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_TIPO_PAGO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnLugarEntrega.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_LUGAR_ENTREGA, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnFirmas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_FIRMAS, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnTipoCambio.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.MAN_TIPOCAMBIO, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnConceptosImportacion.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.CONCEPTOSIMPOTACIONES, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        If btnAreasTrabajo.Visibility = BarItemVisibility.Always Or btnFormasPago.Visibility = BarItemVisibility.Always Or btnLugarEntrega.Visibility = BarItemVisibility.Always Then
            rpgAreaTrabajo.Visible = True
        Else
            rpgAreaTrabajo.Visible = False
        End If
        ' btnAnalisisPPTO is hidden for every user, whatever their permissions.
        btnAnalisisPPTO.Visibility = BarItemVisibility.Never
        ' These two import buttons are set last and affect no group.
        btnImportacionesCerradas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.IMPORTACIONES_CERRADAS, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)
        btnDetalleImportaciones.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.DETALLE_IMPORTACIONES, eTipoAcceso.Acceso) = True, BarItemVisibility.Always, BarItemVisibility.Never)

    End Sub
    ''' <summary>
    ''' Prepares the form for use. valida_usuario runs after parametros, so the button and group
    ''' visibility it sets is what the user sees when Inicio returns.
    ''' </summary>
    Public Sub Inicio()


        Dim VersionInfo As System.Diagnostics.FileVersionInfo
        VersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(Application.ExecutablePath)

        ' The caption is set only when the application runs as a ClickOnce network deployment.
        ' Otherwise BarStaticItem1 keeps its designer caption. The text is the uppercased name of
        ' eModulo.SIP_BE, then " - ", then the deployment version.
        If My.Application.IsNetworkDeployed Then
            BarStaticItem1.Caption = eModulo.SIP_BE.ToString.ToUpper + " - " + My.Application.Deployment.CurrentVersion.ToString
        End If

        ' The idempresa value is converted to Integer and back to text. Later readers therefore
        ' get a plain integer string, e.g. " 7 " becomes "7" and "2.5" becomes "2" through CInt's
        ' banker's rounding. Non-numeric text throws InvalidCastException here, before any other
        ' setup runs.
        Configuration.ConfigurationManager.AppSettings.Set("idempresa", CStr(CInt(Configuration.ConfigurationManager.AppSettings("idempresa"))))

        parametros()
        valida_usuario()
    End Sub
    ''' <summary>
    ''' Refreshes the company-dependent state for the id currently stored in idempresa. Code that
    ''' reads these settings keys afterwards sees the new company's values.
    ''' </summary>
    Public Sub Empresa()

        Dim entidad As New Empresa_BE
        ' The object created on the line above is replaced by the result of Empresa_BL.Obtener, so
        ' only the fetched entity is used.
        entidad = Empresa_BL.Obtener(CInt(Configuration.ConfigurationManager.AppSettings("idempresa")), True)
        Configuration.ConfigurationManager.AppSettings.Set("direccion_empresa", entidad.Direccion)
        Configuration.ConfigurationManager.AppSettings.Set("telefono_empresa", entidad.Telefono)
        Configuration.ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", entidad.Cabecera_Reporte)
        Configuration.ConfigurationManager.AppSettings.Set("ruc_empresa", entidad.RUC)
        ' Flag_Agente_Retencion is stored through the string-typed Set call, so it is saved as its
        ' text form.
        Configuration.ConfigurationManager.AppSettings.Set("Agente_retencion", entidad.Flag_Agente_Retencion)

        ' An Idcolor of 0 means no custom color, and the combo falls back to white. Any other
        ' value is read as a packed ARGB integer, e.g. -65536 (&HFFFF0000) gives opaque red.
        If entidad.Idcolor <> 0 Then
            comboEmpresa.Edit.Appearance.BackColor = Color.FromArgb(entidad.Idcolor)
        Else
            comboEmpresa.Edit.Appearance.BackColor = Color.White
        End If

        ' parametros runs again after the settings above change, so it runs against the newly
        ' selected company. valida_usuario is not called again here.
        parametros()

    End Sub

    ''' <summary>
    ''' idmodulo is assigned before launchRibbon so the work area form opens scoped to the Compras
    ''' module.
    ''' </summary>
    Private Sub btnAreasTrabajo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAreasTrabajo.ItemClick
        Dim frm As New Man_Area_Trabajo
        frm.idmodulo = eModulo.Compras
        launchRibbon(Me, frm)
    End Sub

    ''' <summary>
    ''' The proforma form is opened with no properties set before launchRibbon.
    ''' </summary>
    Private Sub btnProforma_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnProforma.ItemClick
        Dim frm As New Tran_Proforma

        launchRibbon(Me, frm)
    End Sub
End Class
