' Main MDI window for the management sales and stock reports. On load it hides report buttons the
' user lacks consult rights for, picks the active company, and writes company, accounting-book and
' parameter values into the in-memory ConfigurationManager.AppSettings collection, which other
' forms and routines read afterwards; the config file itself is not written. Changing the company
' in the combo closes every MDI child and reloads the company-dependent settings. Most report
' buttons open their form as an MDI child and reuse an already open one found by its Tag string.
' Closing asks for confirmation and then shows Main_Inicio.
Imports SoluPos
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports System.Configuration
Imports SoluPos.BusinessEntities.General
Imports SoluPos.BusinessEntities.Definiciones
Imports Mantenimientos.Win
Imports System.Security.Permissions
Imports DevExpress.XtraBars
Imports System.Reflection
Imports System.Deployment.Application
Imports System.Data.SqlClient

Public Class Main_Gerencial_Ventas

    ''' <summary>
    ''' Companies offered to the user: the data source of cbEmpresa and the table that Inicio and
    ''' Cambiar_Empresa search by idempresa.
    ''' </summary>
    Dim TB_Empresa As New DataTable
    ''' <summary>
    ''' Rows of TB_Empresa that match the selected company id, refilled on every selection.
    ''' </summary>
    Dim Filas_Empresa() As DataRow

    ''' <summary>
    ''' Filled by Tipo_Cambio with the exchange rate for currency "02" on the current date.
    ''' </summary>
    Dim BE_Tipo_Cambio As New Tipo_Cambio_BE
    Dim BE_Pto_Vta As New ParametroComercialVenta_BE
    Dim BE_Lta_Prec As New ListaPrecio_BE
    Dim BE_Aux As Persona_BE
  
    Public Sub New()
        ' The skin assembly is registered and form skinning is enabled before InitializeComponent
        ' creates the designer controls.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()

        ' Llamada requerida por el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub


    ''' <summary>
    ''' Buttons are hidden for missing permissions first in Inicio, so a later error inside
    ''' Inicio cannot leave a forbidden report visible.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub
    ''' <summary>
    ''' Every edit-value change goes through Cambiar_Empresa, which closes all report windows so
    ''' none stays open with the previous company's settings.
    ''' </summary>
    Private Sub comboEmpresa_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboEmpresa.EditValueChanged
        Cambiar_Empresa()

    End Sub

    ''' <summary>
    ''' Each button is set to Always only when UsuarioBL.EsAccesible grants Consulta on its program
    ''' code, otherwise to Never, which removes it from the ribbon. To gate a new report, add a line
    ''' here with its ePrograma value.
    ''' </summary>
    Sub valida_usuario()
        'Ventas Modulos de Inventarios
        btnAnalisisVenta2.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GV_Analisis_Venta, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)
        btnVentaVendedor2.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GV_Ventas_por_Vendedor, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)
        btnRankingproductos2.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GV_Ranking_Productos, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)
        btnRankingCliente2.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GV_Ranking_Clientes, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)
        btnMovimientoCaja.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GV_Caja_movimiento_cuenta, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)
        btnAnalisisMovimiento.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GC_Analisis_Movimiento, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)

        btnAnalisisStock.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GC_Analisis_Stock, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)
        btnStockFecha.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GC_Stockfecha, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)

        btnCostoVentas.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.GV_Costo_Ventas, eTipoAcceso.Consulta), BarItemVisibility.Always, BarItemVisibility.Never)

    End Sub
    ''' <summary>
    ''' Steps run in order: permissions, culture, company list, default company, company
    ''' AppSettings, accounting books, company data, company parameters, module menu. An exception
    ''' skips the remaining steps, and whatever was set before it stays in place.
    ''' </summary>
    Sub Inicio()
        Try
            valida_usuario()

            Me.gNombreUsuario.Caption = My.Settings.usuario_nombre
            ' Changes the application culture to es-PE, so later number and date formatting and
            ' parsing follow Peruvian Spanish.
            My.Application.ChangeCulture("es-PE")   'cultureinfo


            'Obtener Empresa
            TB_Empresa = UsuarioBL.empresaPorUsuarios(ConfigurationManager.AppSettings("usuario_id"))
            ' When no companies come back for the user id in AppSettings, the list from
            ' Empresa_BL.Lista_CB is used instead.
            If TB_Empresa.Rows.Count = 0 Then TB_Empresa = Empresa_BL.Lista_CB("")

            Me.cbEmpresa.DataSource = TB_Empresa

            ' The combo is disabled while its value is set from code and enabled again at 88.
            Me.comboEmpresa.Enabled = False

            Dim Filas_Default() As DataRow
            ' The first row flagged flag_default='S' wins. Without one, the loop assigns each row
            ' in turn, so the last row is selected; with ids 1, 2, 3 and no flag, EditValue ends
            ' at 3. An empty table leaves EditValue unchanged.
            Filas_Default = TB_Empresa.Select("flag_default='S'")
            If Filas_Default.Length > 0 Then
                Me.comboEmpresa.EditValue = Filas_Default(0).Item("idempresa")
            Else
                For Each Fila As DataRow In TB_Empresa.Rows
                    Me.comboEmpresa.EditValue = Fila.Item("idempresa")
                Next
            End If
            Me.comboEmpresa.Enabled = True


            ' The title and both codigo_empresa and idempresa are set from the matching row; if
            ' none matches, the earlier values stay.
            Filas_Empresa = TB_Empresa.Select("idempresa='" & Me.comboEmpresa.EditValue & "'")

            For Each Fila As DataRow In Filas_Empresa
                Me.Text = Fila("empresa")
                ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
                ConfigurationManager.AppSettings.Set("idempresa", Fila("idempresa"))
            Next
            ' Empresa reads idempresa from AppSettings, so it must run after the loop above has
            ' set it.
            Libro_Automatico()
            Empresa()
            parametrosEmpresa()
            Dim cont As Integer
            Dim auxiliar As BarBaseButtonItem
            Dim DR As DataRow
            Dim TB_Modulos As DataTable
            TB_Modulos = New DataTable
            ' Builds one menu button for each accessible module row whose idmodulo equals an
            ' eModulo value. The caption is the enum name with underscores turned into spaces
            ' (Obras_Publicas gives "Obras Publicas"), and Exit For stops at the first match.
            TB_Modulos = UsuarioBL.ModulosAccesibles

            For Each DR In TB_Modulos.Rows
                ' cont advances for every row, matched or not, so button names run btn1, btn2, …
                ' with gaps; rows 1 and 3 matching and row 2 not gives btn1 and btn3.
                cont = cont + 1

                For Each modulo As eModulo In [Enum].GetValues(GetType(eModulo))

                    If DR.Item("idmodulo") = modulo Then
                        auxiliar = New BarButtonItem
                        auxiliar.Caption = Replace(modulo.ToString(), "_", " ")
                        auxiliar.Name = "btn" & cont
                        auxiliar.LargeWidth = 250
                        auxiliar.Appearance.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

                        ' Several modules share an image (Produccion uses compras; Obras_Publicas,
                        ' Peajes and Control_Asistencia use obras). An eModulo value not named
                        ' here gets no LargeGlyph.
                        Select Case modulo
                            Case eModulo.Seguridad
                                auxiliar.LargeGlyph = My.Resources.seguridad
                            Case eModulo.Compras
                                auxiliar.LargeGlyph = My.Resources.compras
                            Case eModulo.MAPS
                                auxiliar.LargeGlyph = My.Resources.solupos
                            Case eModulo.Comercial
                                auxiliar.LargeGlyph = My.Resources.comercial
                            Case eModulo.Inventarios
                                auxiliar.LargeGlyph = My.Resources.inventarios
                            Case eModulo.Distribucion
                                auxiliar.LargeGlyph = My.Resources.distribucion
                            Case eModulo.Produccion
                                auxiliar.LargeGlyph = My.Resources.compras
                            Case eModulo.Logistica
                                auxiliar.LargeGlyph = My.Resources.logistica
                            Case eModulo.Gerencial
                                auxiliar.LargeGlyph = My.Resources.gerencial
                            Case eModulo.Finanzas
                                auxiliar.LargeGlyph = My.Resources.finanzas
                            Case eModulo.Obras_Publicas
                                auxiliar.LargeGlyph = My.Resources.obras
                            Case eModulo.Peajes
                                auxiliar.LargeGlyph = My.Resources.obras
                            Case eModulo.Control_Asistencia
                                auxiliar.LargeGlyph = My.Resources.obras
                        End Select
                        Me.ApplicationMenu1.ItemLinks.Add(auxiliar)
                        Exit For
                    End If
                Next
            Next

        Catch ex As Exception
            ' The exception text is shown as the alert detail and is not rethrown, so the window
            ' stays open in a partly initialised state.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Sets igv from the IGV rate row for the current year and month. The filter embeds the numbers
    ''' unquoted, for example "anio=2024 and mes=3". With several matches the last one wins; with
    ''' none, igv keeps its earlier value.
    ''' </summary>
    Sub Prmtro()
        Dim TB_Aux As New DataTable
        TB_Aux = Parametro_BL.Lista_CB_Tasa_IGV()

        For Each FilaParametro In TB_Aux.Select("anio=" & Now.Year & " and mes=" & Now.Month)
            ConfigurationManager.AppSettings.Set("igv", FilaParametro("tasa_igv"))
        Next
    End Sub

    ''' <summary>
    ''' Copies three company flags from the returned Hashtable; a missing key yields Nothing from
    ''' the Hashtable indexer, and that is what gets stored.
    ''' </summary>
    Sub parametrosEmpresa()
        Dim tb_aux As New Hashtable
        tb_aux = Parametro_BL.parametrosPorEmpresa()
        ConfigurationManager.AppSettings.Set("flag_tiene_pos", tb_aux("flag_tiene_pos"))
        ConfigurationManager.AppSettings.Set("flag_tiene_ticket", tb_aux("flag_tiene_ticket"))
        ConfigurationManager.AppSettings.Set("flag_numerador_caja", tb_aux("flag_numerador_caja"))
    End Sub

    ''' <summary>
    ''' When the commercial rate for currency "02" today is 0, a modal TipoCambioEdit is opened for
    ''' entry and the rate is read again. Both branches then store it in tipo_cambio_pos and
    ''' My.Settings.tipo_cambio, so a dialog closed without saving stores the re-read value, which
    ''' can still be 0.
    ''' </summary>
    Sub Tipo_Cambio()
        BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date)
        If BE_Tipo_Cambio.Tipo_Cambio_Comercial = 0 Then
            Dim f As New TipoCambioEdit
            f.Flag_Pos = True
            f.Nuevo = True
            f.Fecha = Nothing
            f.Codigo_Moneda = ""
            f.ShowDialog()
            BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date)
            ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE_Tipo_Cambio.Tipo_Cambio_Comercial)
            My.Settings.tipo_cambio = BE_Tipo_Cambio.Tipo_Cambio_Comercial
        Else
            ConfigurationManager.AppSettings.Set("tipo_cambio_pos", BE_Tipo_Cambio.Tipo_Cambio_Comercial)
            My.Settings.tipo_cambio = BE_Tipo_Cambio.Tipo_Cambio_Comercial
        End If

    End Sub

    ''' <summary>
    ''' Form.MdiChildren returns an array, so closing and disposing forms inside the loop does not
    ''' disturb the iteration.
    ''' </summary>
    Sub Cambiar_Empresa()
        Try

            Dim f As Form

            For Each f In Me.MdiChildren
                f.Close()
                f.Dispose()
            Next

            ' A non-numeric EditValue, such as an empty selection, skips the reload after the
            ' windows are already closed.
            If IsNumeric(Me.comboEmpresa.EditValue) Then
                Filas_Empresa = TB_Empresa.Select("idempresa='" & Me.comboEmpresa.EditValue & "'")
                For Each Fila As DataRow In Filas_Empresa
                    Me.Text = Fila("empresa")
                    ConfigurationManager.AppSettings.Set("codigo_empresa", Fila("idempresa"))
                    ConfigurationManager.AppSettings.Set("idempresa", Fila("idempresa"))

                Next
                Empresa()
                parametrosEmpresa()
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up each accounting book by its fixed description and stores its Codigo_Libro under its
    ''' own AppSettings key, nine in all. be_aux is reassigned on each lookup, so the instance
    ''' created on the declaration line is not the one read.
    ''' </summary>
    Sub Libro_Automatico()
        Dim be_aux As New Libro_Contable_BE.DetalleBE
        be_aux = Libro_Contable_BL.Obtener_Detalles("COMPENSACIONES")
        ConfigurationManager.AppSettings.Set("codigo_libro_compensacion", be_aux.Codigo_Libro)

        be_aux = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE COMPRAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_compra", be_aux.Codigo_Libro)

        be_aux = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE HONORARIOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_honorario", be_aux.Codigo_Libro)

        be_aux = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - EGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_egreso", be_aux.Codigo_Libro)

        be_aux = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_venta", be_aux.Codigo_Libro)

        be_aux = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - INGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_ingreso", be_aux.Codigo_Libro)

        be_aux = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - TRANSFERENCIAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_transferencia", be_aux.Codigo_Libro)

        be_aux = Libro_Contable_BL.Obtener_Detalles("LETRAS POR PAGAR")
        ConfigurationManager.AppSettings.Set("codigo_libro_letra_x_pagar", be_aux.Codigo_Libro)

        be_aux = Libro_Contable_BL.Obtener_Detalles("DOCUMENTOS ANULADOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_anulado", be_aux.Codigo_Libro)

        ' Automatic entries for voided documents are turned on ("S") only under the TorbeRio_IA
        ' credential.
        If CredencialSistema = eCredencial.TorbeRio_IA Then
            ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "S"
        Else
            ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "N"
        End If
    End Sub

    ''' <summary>
    ''' Loads the company whose id is in AppSettings("idempresa"), so callers must set that key
    ''' first. It then publishes address, phone, report header and RUC for other forms to read.
    ''' </summary>
    Sub Empresa()
        Dim BE_Empresa As New Empresa_BE

        BE_Empresa = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), False)
        ConfigurationManager.AppSettings.Set("direccion_empresa", BE_Empresa.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", BE_Empresa.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", BE_Empresa.Cabecera_Reporte)
        ConfigurationManager.AppSettings.Set("ruc_empresa", BE_Empresa.RUC)

    End Sub



    ''' <summary>
    ''' Calls Pto_Vta on a ParametrosComercialVentaEdit that is never shown, then stores the current
    ''' company's RUC and name for point-of-sale use. codigo_notaventa takes the code of the last
    ''' document type flagged flag_notaventa='S'; with none, it keeps its earlier value.
    ''' </summary>
    Sub Pto_Vta()
        Dim Frm As New ParametrosComercialVentaEdit
        Dim TB_Auxiliar As New DataTable
        Frm.Pto_Vta()

        Dim BE_Empresa As New Empresa_BE
        BE_Empresa = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), False)
        ConfigurationManager.AppSettings.Set("ruc_pos", BE_Empresa.RUC)
        ConfigurationManager.AppSettings.Set("razon_social_pos", BE_Empresa.Empresa)

        TB_Auxiliar = Documento_BL.Listar_Todos("flag_notaventa='S'")
        'Boleta Nota Venta
        For Each filaAux As DataRow In TB_Auxiliar.Select("flag_notaventa='S'")
            ConfigurationManager.AppSettings.Set("codigo_notaventa", filaAux("codigo_documento"))
        Next

    End Sub

    Sub Caja_Reg()
        ' Single quotes in idsucursal are doubled before being embedded in the filter, so
        ' O'Higgins becomes O''Higgins.
        Dim tb_CB As DataTable = CuentaBanco_BL.Lista_CB(False, "a.flag_pos='S' and idsucursal='" & Replace(ConfigurationManager.AppSettings("idsucursal"), "'", "''") & "'")

        ' More than one POS account opens the chooser dialog modally. None shows an alert and
        ' opens the cash-register setup form; being a new instance it is not yet Visible, so Show
        ' runs. Exactly one row is copied into AppSettings below.
        If tb_CB.Rows.Count > 1 Then
            Dim frm_cb As New Man_Caja_Registradora_CB
            frm_cb.ShowDialog()
        ElseIf tb_CB.Rows.Count = 0 Then
            AlertControl1.Show(Me, "Error", "No ha inicializado ninguna Caja", "error", My.Resources.problema)
            Dim caja_config As New Man_Caja_Registradora
            If caja_config.Visible Then
                caja_config.Focus()
            Else
                caja_config.Show()
            End If
            Exit Sub
        Else

            For Each fila As DataRow In tb_CB.Rows
                ConfigurationManager.AppSettings.Set("codigo_banco", fila("codigo_banco"))
                ConfigurationManager.AppSettings.Set("cuenta_banco", fila("cuenta_banco"))

                ConfigurationManager.AppSettings.Set("serie_impresora_pos", IIf(IsDBNull(fila("serie_impresora")), "", fila("serie_impresora")))
                ' The print port is replaced only when the row has a non-empty port different from
                ' the current one; an empty or DBNull port keeps the earlier value.
                If IIf(IsDBNull(fila("puerto_impresion")), "", fila("puerto_impresion")) <> "" Then
                    If ConfigurationManager.AppSettings("puerto_impresion_pos") <> IIf(IsDBNull(fila("puerto_impresion")), "", fila("puerto_impresion")) Then ConfigurationManager.AppSettings.Set("puerto_impresion_pos", IIf(IsDBNull(fila("puerto_impresion")), "", fila("puerto_impresion")))
                End If

                ' The touch flag is stored from a Boolean, so AppSettings holds "True" or "False",
                ' unlike the "S"/"N" used by the other flags.
                If IIf(IsDBNull(fila("flag_touch_panel")), "", fila("flag_touch_panel")) = "S" Then
                    ConfigurationManager.AppSettings.Set("flag_touch_panel", True)
                Else
                    ConfigurationManager.AppSettings.Set("flag_touch_panel", False)
                End If
            Next
        End If


    End Sub

    ''' <summary>
    ''' A new AnalisisVentas is built before the search. If a child tagged "AnalisisVentas" is
    ''' already open, it is focused instead and the new instance is not shown. The same pattern
    ''' repeats in the other report handlers.
    ''' </summary>
    Private Sub btnAnalisisVenta2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisVenta2.ItemClick
        Dim Frm As New AnalisisVentas
        Dim frmAux As Form

        For Each frmAux In Me.MdiChildren()
            If frmAux.Tag = "AnalisisVentas" Then
                frmAux.Focus()
                Exit Sub
            End If
        Next frmAux

        Frm.Tag = "AnalisisVentas"
        ' The report is told it runs under the Gerencial module.
        Frm.idmodulo = eModulo.Gerencial
        Frm.MdiParent = Me
        Frm.Show()
    End Sub


    Private Sub btnVentaVendedor2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentaVendedor2.ItemClick
        Dim Frm As New VentasVendedor
        Dim frmAux As Form

        For Each frmAux In Me.MdiChildren()
            If frmAux.Tag = "VentasVendedor" Then
                frmAux.Focus()
                Exit Sub
            End If
        Next frmAux

        Frm.Tag = "VentasVendedor"
        Frm.MdiParent = Me
        Frm.Show()

    End Sub

    ''' <summary>
    ''' Opening is handed to Util.launchRibbon instead of the Tag search used by the other buttons;
    ''' the report gets idmodulo Gerencial first.
    ''' </summary>
    Private Sub btnRankingVenta2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingproductos2.ItemClick
        Dim Frm As New RankingProductosComercial
        Frm.Idmodulo = eModulo.Gerencial
        Util.launchRibbon(Me, Frm)
    End Sub

    Private Sub btnRankingCliente2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRankingCliente2.ItemClick
        Dim Frm As New RankingClientes
        Dim frmAux As Form

        For Each frmAux In Me.MdiChildren()
            If frmAux.Tag = "RankingClientes" Then
                frmAux.Focus()
                Exit Sub
            End If
        Next frmAux

        Frm.Tag = "RankingClientes"
        Frm.MdiParent = Me
        Frm.Show()

    End Sub

    ''' <summary>
    ''' Modal password-change dialog, disposed as soon as it closes.
    ''' </summary>
    Private Sub btnCambioClave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambioClave.ItemClick
        Dim FrmP As New CambioClave
        FrmP.ShowDialog()
        FrmP.Dispose()
    End Sub

    Private Sub btnActualización_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualización.ItemClick

        ' A Main_Administrador is created only to run its update routine and is disposed
        ' afterwards without being shown.
        Dim instance As Main_Administrador = New Main_Administrador
        instance.InstallUpdateSyncWithInfo()
        instance.Dispose()

    End Sub

    ''' <summary>
    ''' Costos = True, and the "StockFechaCosto" tag and title mark this as the valued stock-at-date
    ''' view; the tag keeps it separate from any other StockFecha child.
    ''' </summary>
    Private Sub btnStockFecha_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockFecha.ItemClick
        Dim Frm As New StockFecha
        Dim frmAux As Form
        Frm.Costos = True
        For Each frmAux In Me.MdiChildren()
            If frmAux.Tag = "StockFechaCosto" Then
                frmAux.Focus()
                Exit Sub
            End If
        Next frmAux

        Frm.Tag = "StockFechaCosto"
        Frm.MdiParent = Me
        Frm.Text = "Stock a la fecha Valorizado"
        Frm.Show()

    End Sub

    Private Sub btnAnalisisMovimientos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisMovimiento.ItemClick
        Dim Frm As New AnalisisMovimientos
        Dim frmAux As Form

        For Each frmAux In Me.MdiChildren()
            If frmAux.Tag = "AnalisisMovimientos" Then
                frmAux.Focus()
                Exit Sub
            End If
        Next frmAux

        Frm.Tag = "AnalisisMovimientos"
        Frm.MdiParent = Me
        Frm.Show()

    End Sub

    Private Sub btnAnalisisStock_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAnalisisStock.ItemClick
        Dim Frm As New AnalisisStock
        Dim frmAux As Form

        For Each frmAux In Me.MdiChildren()
            If frmAux.Tag = "AnalisisStock" Then
                frmAux.Focus()
                Exit Sub
            End If
        Next frmAux

        Frm.Tag = "AnalisisStock"
        Frm.MdiParent = Me
        Frm.Show()

    End Sub


    Private Sub btnMovimientoCaja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovimientoCaja.ItemClick

        Dim Frm As New Con_Movimiento_Cuenta_Banco
        Dim frmAux As Form

        For Each frmAux In Me.MdiChildren()
            If frmAux.Tag = "Con_Movimiento_Cuenta_Banco" Then
                frmAux.Focus()
                Exit Sub
            End If
        Next frmAux

        Frm.Tag = "Con_Movimiento_Cuenta_Banco"
        Frm.MdiParent = Me
        ' Flag_pos is False, so the account-movement form opens in non-POS mode.
        Frm.Flag_pos = False
        Frm.Show()

    End Sub

    ''' <summary>
    ''' Reached only when the prompt in Main_FormClosing was not answered No; the Main_Inicio window
    ''' is shown again.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main_Inicio.Show()
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No cancels the close, so this form and its MDI children stay open.
        If MessageBox.Show("Salir del sistema ?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' The cost-of-sales report is opened through Util.launchRibbon; its button is shown only with
    ''' GV_Costo_Ventas consult access.
    ''' </summary>
    Private Sub btnCostoVentas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostoVentas.ItemClick
        Dim frmCosto As New CostoVentas
        Util.launchRibbon(Me, frmCosto)
    End Sub

    Private Sub btnSeguimientoTRF_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSeguimientoTRF.ItemClick
        Dim frm As New SeguimientoTransferencias
        Util.launchRibbon(Me, frm)
    End Sub

End Class
