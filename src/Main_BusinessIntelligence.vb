' Main window of the business intelligence area. On load it shows or hides report buttons by the
' user's write access and picks the active company. It then copies company data, accounting book
' codes and company flags into ConfigurationManager.AppSettings, where they serve as process-wide
' values, and adds an application-menu button for each accessible module. Changing the company
' combo closes every MDI child and reloads the same settings. Each report button opens a new form
' hosted through Mantenimientos.Win.Util.launchRibbon, and closing the window asks for
' confirmation before Main_Inicio is shown again.
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic
Imports System.Configuration


Public Class Main_BusinessIntelligence
    ''' <summary>
    ''' Companies the combo can choose from, filled once in Inicio and filtered again on every
    ''' company change.
    ''' </summary>
    Private TB_Empresa As New DataTable
    ''' <summary>
    ''' Rows of TB_Empresa whose idempresa equals the current combo value; when several match, the
    ''' last one wins.
    ''' </summary>
    Private Filas_Empresa() As DataRow
    ''' <summary>
    ''' Holds the exchange rate last fetched by Tipo_Cambio.
    ''' </summary>
    Private BE_Tipo_Cambio As New Tipo_Cambio_BE
    Private BE_Pto_Vta As New ParametroComercialVenta_BE
    Private BE_Lta_Prec As New ListaPrecio_BE
    Private BE_Aux As Persona_BE

    Public Sub New()

        ' Skins are registered and form skinning enabled before InitializeComponent, so the
        ' controls built by the designer are created with skinning already active.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub



    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Inicio()
    End Sub

    ''' <summary>
    ''' This also fires when Inicio assigns EditValue; Cambiar_Empresa tells the two cases apart
    ''' through comboEmpresa.Enabled.
    ''' </summary>
    Private Sub comboEmpresa_EditValueChanged(sender As Object, e As EventArgs) Handles comboEmpresa.EditValueChanged
        Cambiar_Empresa()
    End Sub
    Private Sub Main_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs only when FormClosing did not cancel, so Main_Inicio comes back only after the user
        ' confirmed leaving.
        Main_Inicio.Show()
    End Sub
    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No sets e.Cancel, which keeps the window open and stops FormClosed from
        ' running.
        If MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then e.Cancel = True
    End Sub



    Sub valida_usuario()
        ' The IIf result is a BarItemVisibility, Always or Never. Only these
        ' four buttons and the RR. HH. group are gated, all on write access. Every other button
        ' stays visible.
        btnDMVentas.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.BI_Ventas, Definiciones.eTipoAcceso.Escritura), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnDMMovimientos.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.BI_Logistica_Movimientos, Definiciones.eTipoAcceso.Escritura), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnProfundidad.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.BI_Profundidad, Definiciones.eTipoAcceso.Escritura), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        btnDMClientes.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.BI_Clientes, Definiciones.eTipoAcceso.Escritura), DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        rpRRHH.Visible = IIf(UsuarioBL.EsAccesible(General.ePrograma.BI_REPORT_BI_VENTAS_METAS, Definiciones.eTipoAcceso.Escritura), True, False)
    End Sub

    Sub Inicio()
        Try
            valida_usuario()
            ' The caption shows the user name kept in My.Settings, not one read from the company
            ' data.
            gNombreUsuario.Caption = My.Settings.usuario_nombre
            ' The Peruvian culture is set before any data loads, so later number and date
            ' formatting uses it.
            My.Application.ChangeCulture("es-PE")

            ' Companies are looked up by the usuario_id app setting; if the user has none
            ' assigned, the general company list from Empresa_BL.Lista_CB is used.
            TB_Empresa = UsuarioBL.empresaPorUsuarios(ConfigurationManager.AppSettings("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If
            cbEmpresa.DataSource = TB_Empresa
            ' The combo stays disabled while EditValue is assigned below, so the EditValueChanged
            ' handler only updates the title and ids and leaves the heavier loading to this
            ' method.
            comboEmpresa.Enabled = False
            Dim empred() As DataRow
            ' A row flagged flag_default='S' is preferred; if several carry the flag, the first
            ' returned by Select is taken.
            empred = TB_Empresa.Select("flag_default='S'")
            If empred.Length > 0 Then
                comboEmpresa.EditValue = empred(0)("idempresa")
            Else
                ' Without a default the loop leaves the last row selected: with ids 1, 2 and 3 the
                ' combo ends on 3. With an empty table EditValue is not changed.
                For Each rwDr As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = rwDr("idempresa")
                Next
            End If
            comboEmpresa.Enabled = True

            Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each Fila As DataRow In Filas_Empresa
                Me.Text = Fila("empresa")
                ' Both codigo_empresa and idempresa receive the same id; Empresa reads idempresa,
                ' so these writes must come before the calls below.
                ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
                ConfigurationManager.AppSettings.Set("idempresa", Fila("idempresa"))
            Next

            ' Book codes, company data and company flags load in this order, the same order
            ' Cambiar_Empresa uses after a change.
            Libro_Automatico()
            Empresa()
            parametrosEmpresa()
            Dim tbMOD As New DataTable
            Dim contar As Integer
            ' contar counts every module row, including rows that match no eModulo value, so
            ' button names such as btn1 and btn3 follow row position and can skip numbers.
            tbMOD = UsuarioBL.ModulosAccesibles

            For Each rwMOD As DataRow In tbMOD.Rows
                contar += 1

                For Each mod_sist As General.eModulo In [Enum].GetValues(GetType(General.eModulo))
                    ' The row's idmodulo is compared with each enum value; Exit For stops at the
                    ' first match, so each row adds at most one button.
                    If rwMOD("idmodulo") = mod_sist Then
                        Dim btn As New DevExpress.XtraBars.BarButtonItem
                        ' The caption is the enum name with underscores turned into spaces.
                        btn.Caption = Replace(mod_sist.ToString(), "_", " ")
                        btn.Name = "btn" & CStr(contar)
                        btn.LargeWidth = 250
                        btn.Appearance.Font = New Font("Tahoma", 12.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

                        ' Modules not listed here still get a button, but with no large glyph.
                        Select Case mod_sist
                            Case General.eModulo.SEGURIDAD : btn.LargeGlyph = My.Resources.seguridad
                            Case General.eModulo.COMPRAS : btn.LargeGlyph = My.Resources.compras
                            Case General.eModulo.SOLUPOS : btn.LargeGlyph = My.Resources.solupos
                            Case General.eModulo.RESTAURANT : btn.LargeGlyph = My.Resources.comercial
                            Case General.eModulo.ALMACEN : btn.LargeGlyph = My.Resources.inventarios
                            Case General.eModulo.DISTRIBUCION : btn.LargeGlyph = My.Resources.distribucion
                            Case General.eModulo.CONTABILIDAD : btn.LargeGlyph = My.Resources.compras
                            Case General.eModulo.LOGISTICA : btn.LargeGlyph = My.Resources.logistica
                            Case General.eModulo.GERENCIAL : btn.LargeGlyph = My.Resources.gerencial
                            Case General.eModulo.TESORERÍA : btn.LargeGlyph = My.Resources.finanzas
                            Case General.eModulo.ACTIVOS : btn.LargeGlyph = My.Resources.obras
                            Case General.eModulo.OBRAS : btn.LargeGlyph = My.Resources.obras
                            Case General.eModulo.PLANILLA : btn.LargeGlyph = My.Resources.obras
                        End Select
                        ApplicationMenu1.ItemLinks.Add(btn)
                        Exit For
                    End If
                Next

            Next

        Catch ex As Exception
            ' Any failure ends Inicio at that point; settings already written stay as they are,
            ' and later steps such as the module menu are not built.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Stores as igv the tasa_igv of the row for the current year and month; with no such row igv
    ''' is left unchanged, and with several the last wins.
    ''' </summary>
    Sub Prmtro()
        Dim tbP As New DataTable
        tbP = Parametro_BL.Lista_CB_Tasa_IGV
        For Each rwP In tbP.Select("anio=" & Now.Year & " and mes=" & Now.Month)
            ConfigurationManager.AppSettings.Set("igv", rwP("tasa_igv"))
        Next
    End Sub
    Sub parametrosEmpresa()
        Dim ht As New Hashtable
        ' The three flags are copied from the per-company hashtable; a key missing from the
        ' Hashtable yields Nothing, which is what gets stored.
        ht = Parametro_BL.parametrosPorEmpresa
        ConfigurationManager.AppSettings.Set("flag_tiene_pos", CType(ht("flag_tiene_pos"), String))
        ConfigurationManager.AppSettings.Set("flag_tiene_ticket", CType(ht("flag_tiene_ticket"), String))
        ConfigurationManager.AppSettings.Set("flag_numerador_caja", CType(ht("flag_numerador_caja"), String))
    End Sub

    Sub Tipo_Cambio()
        ' Looks up today's rate for currency code "02"; a commercial rate of 0 means none is
        ' registered for the date.
        BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date())

        If CType(BE_Tipo_Cambio.Tipo_Cambio_Comercial, Double) = 0 Then
            ' The edit dialog is modal, so the rate is fetched again only after the user closes
            ' it.
            Dim tcEditar As New Mantenimientos.Win.TipoCambioEdit
            tcEditar.Flag_Pos = True
            tcEditar.Nuevo = True
            tcEditar.Fecha = New Date
            tcEditar.Codigo_Moneda = ""
            tcEditar.ShowDialog()

            BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date())
            ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE_Tipo_Cambio.Tipo_Cambio_Comercial)
            ' If the rate is still 0 after the dialog, 0 is stored.
            My.Settings.tipo_cambio = BE_Tipo_Cambio.Tipo_Cambio_Comercial
        Else
            ' Both branches store the same commercial rate in AppSettings and in My.Settings.
            ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE_Tipo_Cambio.Tipo_Cambio_Comercial)
            My.Settings.tipo_cambio = BE_Tipo_Cambio.Tipo_Cambio_Comercial
        End If
    End Sub

    Sub Cambiar_Empresa()
        Try
            ' Every open MDI child is closed and disposed before the switch, so no open report
            ' keeps working with the previous company.
            For Each frm As System.Windows.Forms.Form In Me.MdiChildren()
                frm.Close()
                frm.Dispose()
            Next

            ' The rest runs only when the combo holds a numeric id, so a cleared or non-numeric
            ' value changes nothing.
            If IsNumeric(comboEmpresa.EditValue) Then
                Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each Fila As DataRow In Filas_Empresa
                    Me.Text = Fila("empresa")
                    ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
                    ConfigurationManager.AppSettings.Set("idempresa", Fila("idempresa"))
                Next

                ' While Inicio has the combo disabled it loads these itself after the selection.
                If comboEmpresa.Enabled Then
                    Libro_Automatico()
                    Empresa()
                    parametrosEmpresa()
                End If

                If comboEmpresa.Enabled And Me.IsInitializing Then
                End If
            End If

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Each accounting book is fetched by its fixed name and its Codigo_Libro is stored under its
    ''' own app setting key; a name that cannot be resolved makes the rest of the calling method
    ''' stop through its Catch.
    ''' </summary>
    Sub Libro_Automatico()
        Dim BE_D_Lib_C As New Libro_Contable_BE.DetalleBE

        'Para Compensaciones
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("COMPENSACIONES")
        ConfigurationManager.AppSettings.Set("codigo_libro_compensacion", BE_D_Lib_C.Codigo_Libro)

        'Para Compras
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE COMPRAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_compra", BE_D_Lib_C.Codigo_Libro)
        'Para Honorarios
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE HONORARIOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_honorario", BE_D_Lib_C.Codigo_Libro)
        'Para Egreso
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - EGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_egreso", BE_D_Lib_C.Codigo_Libro)
        'Para Venta
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_venta", BE_D_Lib_C.Codigo_Libro)
        'Para Ingreso
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - INGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_ingreso", BE_D_Lib_C.Codigo_Libro)
        'Para Transferencia
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - TRANSFERENCIAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_transferencia", BE_D_Lib_C.Codigo_Libro)
        'Para Letras por Pagar
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("LETRAS POR PAGAR")
        ConfigurationManager.AppSettings.Set("codigo_libro_letra_x_pagar", BE_D_Lib_C.Codigo_Libro)

        'Para Anular Asiento
        BE_D_Lib_C = Libro_Contable_BL.Obtener_Detalles("DOCUMENTOS ANULADOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_anulado", BE_D_Lib_C.Codigo_Libro)

        ' Automatic entries for voided documents are turned on only under the PRUEBAS credential;
        ' every other credential sets N.
        If General.CredencialSistema = SoluPos.BusinessEntities.General.eCredencial.PRUEBAS Then
            ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "S"
        Else
            ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "N"
        End If


    End Sub
    Sub Empresa()
        Dim BE_Empresa As New Empresa_BE
        ' The id comes from AppSettings("idempresa"), so this must run after the selected company
        ' has been written there.
        BE_Empresa = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), False)

        ' modificando la configuracion.
        ConfigurationManager.AppSettings.Set("direccion_empresa", BE_Empresa.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", BE_Empresa.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", BE_Empresa.Cabecera_Reporte)
        ConfigurationManager.AppSettings.Set("ruc_empresa", BE_Empresa.RUC)
    End Sub
    Sub Pto_Vta()
        Dim PDV As New Mantenimientos.Win.ParametrosComercialVentaEdit
        ' The point-of-sale parameters are loaded first through the edit form, then the company's
        ' RUC and name are copied for the POS.
        PDV.Pto_Vta()
        Dim BE_Empresa As New Empresa_BE

        BE_Empresa = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), False)
        ConfigurationManager.AppSettings.Set("ruc_pos", BE_Empresa.RUC)
        ConfigurationManager.AppSettings.Set("razon_social_pos", BE_Empresa.Empresa)

        Dim TBTipDoc As New DataTable
        TBTipDoc = Documento_BL.Listar_Todos("flag_notaventa='S'")
        ' The rows are filtered again with the same condition; if several documents are flagged as
        ' nota de venta, the last code stored wins.
        For Each Fila As DataRow In TBTipDoc.Select("flag_notaventa='S'")
            ConfigurationManager.AppSettings.Set("codigo_notaventa", Fila("codigo_documento"))
        Next
    End Sub

    Sub Caja_Reg()
        Dim tbCaja As DataTable
        ' Looks up the POS cash accounts of the current sucursal, taken from
        ' AppSettings("idsucursal").
        tbCaja = CType(CuentaBanco_BL.Lista_CB(False, "a.flag_pos='S' and idsucursal='" & ConfigurationManager.AppSettings("idsucursal") & "'"), DataTable)
        ' More than one register opens a modal picker; exactly one is copied straight into the
        ' settings by the last branch.
        If tbCaja.Rows.Count > 1 Then
            Dim F_CajaReg_CB As New Mantenimientos.Win.Man_Caja_Registradora_CB
            F_CajaReg_CB.ShowDialog()
        ElseIf tbCaja.Rows.Count = 0 Then     ' Si no Existe Ninguna Cuenta Registrada Que es Caja
            AlertControl1.Show(Me, "Error", "No ha inicializado ninguna Caja", "error", My.Resources.problema)
            ' The form is created here, so Visible is False and the Show branch is always the one
            ' taken.
            Dim F_CajaReg As New Mantenimientos.Win.Man_Caja_Registradora
            If F_CajaReg.Visible = True Then
                F_CajaReg.Focus()
            Else
                F_CajaReg.Show()
            End If
            Exit Sub
        Else
            For Each rw As DataRow In tbCaja.Rows
                ConfigurationManager.AppSettings.Set("codigo_banco", rw("codigo_banco"))
                ConfigurationManager.AppSettings.Set("cuenta_banco", rw("cuenta_banco"))
                ' DBNull columns become empty strings before they are stored or compared.
                ConfigurationManager.AppSettings.Set("serie_impresora_pos", IIf(IsDBNull(rw("serie_impresora")), "", rw("serie_impresora")))
                If IIf(IsDBNull(rw("puerto_impresion")), "", rw("puerto_impresion")) <> "" Then
                    ' The print port is replaced only when the row has a non-empty port that
                    ' differs from the current one; an empty port keeps the existing setting.
                    If ConfigurationManager.AppSettings("puerto_impresion_pos") <> IIf(IsDBNull(rw("puerto_impresion")), "", rw("puerto_impresion")) Then
                        ConfigurationManager.AppSettings.Set("puerto_impresion_pos", IIf(IsDBNull(rw("puerto_impresion")), "", rw("puerto_impresion")))
                    End If
                End If
                If IIf(IsDBNull(rw("flag_touch_panel")), "", rw("flag_touch_panel")) = "S" Then
                    ' The Boolean is stored in a string collection, so readers see True or False,
                    ' not S or N.
                    ConfigurationManager.AppSettings.Set("flag_touch_panel", True)
                Else
                    ConfigurationManager.AppSettings.Set("flag_touch_panel", False)
                End If
            Next
        End If
    End Sub


    Private Sub btnCambioClave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim F_CClave As New Mantenimientos.Win.CambioClave
        ' The password dialog is modal and disposed as soon as it closes.
        F_CClave.ShowDialog()
        F_CClave.Dispose()
    End Sub

    Private Sub btnActualización_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualización.ItemClick
        ' Main_Administrador is created only to run its update check and is never shown; it is
        ' disposed right after.
        Dim fActual As New Main_Administrador
        fActual.InstallUpdateSyncWithInfo()
        fActual.Dispose()
    End Sub


    Private Sub btnDMMovimientos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDMMovimientos.ItemClick
        ' Each report button creates a new form instance on every click and hands it to
        ' launchRibbon with this window as host.
        Dim fVentas As New Mantenimientos.Win.DMMovimientos
        Mantenimientos.Win.Util.launchRibbon(Me, fVentas)
    End Sub

    Private Sub btnProfundidad_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProfundidad.ItemClick
        Dim fDmProf As New Mantenimientos.Win.DMProfundidad
        Mantenimientos.Win.Util.launchRibbon(Me, fDmProf)
    End Sub

    Private Sub btnDMVentas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDMVentas.ItemClick
        Dim fVentas As New Mantenimientos.Win.DMVentas
        Mantenimientos.Win.Util.launchRibbon(Me, fVentas)
    End Sub

    Private Sub btnDMActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDMActualizar.ItemClick
        ' This button opens the edit form for the sales data, not the DMVentas report.
        Dim fDMVentas As New Mantenimientos.Win.DMVentasEdit
        Mantenimientos.Win.Util.launchRibbon(Me, fDMVentas)
    End Sub

    Private Sub btnProfundidadGrilla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProfundidadGrilla.ItemClick
        Dim fDmProf As New Mantenimientos.Win.DMProfundidadGV
        Mantenimientos.Win.Util.launchRibbon(Me, fDmProf)
    End Sub

    Private Sub btnDMClientes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDMClientes.ItemClick
        Dim fDMVentas As New Mantenimientos.Win.DMClientes
        Mantenimientos.Win.Util.launchRibbon(Me, fDMVentas)
    End Sub

    Private Sub btnDMVentasTXD_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDMVentasTxD.ItemClick
        Dim fDmProf As New Mantenimientos.Win.DMVentasTXD
        Mantenimientos.Win.Util.launchRibbon(Me, fDmProf)
    End Sub

    Private Sub btnDMAnalisisXCanal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDMAnalisisXCanal.ItemClick
        Dim fDmProf As New Mantenimientos.Win.DMAnalisisXcanal
        Mantenimientos.Win.Util.launchRibbon(Me, fDmProf)
    End Sub

    Private Sub btnDMTXD_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDMTXDB2B.ItemClick
        Dim fDmProf As New Mantenimientos.Win.DMVentasTXD_B2B
        Mantenimientos.Win.Util.launchRibbon(Me, fDmProf)
    End Sub

    Private Sub btnB2B_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnB2B.ItemClick
        Dim fDmProf As New Mantenimientos.Win.DMTXD_B2B
        Mantenimientos.Win.Util.launchRibbon(Me, fDmProf)
    End Sub

    Private Sub btnVentasMetas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentasMetas.ItemClick
        ' Hosted the same way as the other reports, through launchRibbon with this window.
        Dim fDmProf As New Mantenimientos.Win.DMVentasMetas
        Mantenimientos.Win.Util.launchRibbon(Me, fDmProf)
    End Sub


End Class
