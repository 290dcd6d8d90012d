' Loads the session context of the point-of-sale main window. It picks a company for the
' configured user, then pulls accounting book codes, company and certificate data, the exchange
' rate, the IGV rate, points, promotions, clearance sales and automatic vouchers from
' business-logic classes. Most results go into the process-wide ConfigurationManager.AppSettings
' collection or into shared tables and fields, which other code reads as global state. Inicio runs
' the full chain, and Cambiar_Empresa closes every MDI child and reruns the company-dependent
' subset. Order matters because Empresa reads the idempresa setting written just before it, and
' Tipo_Cambio relies on TipoCambioCero to patch a zero rate.
Imports SoluPos.BusinessLogic
Imports SoluPos.BusinessEntities
Imports System.IO
Imports Mantenimientos.Win
Imports System.Configuration
Imports System.Reflection
Imports System.Security.Permissions
Imports System.Net.Mail
Imports System.Deployment.Application
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraLayout
Imports SoluPos.BusinessEntities.General
Imports System.Data.DataTable
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPrinting
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.LookAndFeel
Imports Utilitarios
Imports System.Threading.Thread
Imports System.Deployment
Imports RabbitMQ


Partial Public Class Main_Pos_Oline
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim flag_promocion_item As String

    ''' <summary>
    ''' INI reader used by Inicio to read the BOTONES_PRODUCCION switch from the file at
    ''' General.RutaIni.
    ''' </summary>
    Public mINI As New cIniArray

    ''' <summary>
    ''' Startup loader. One Try covers the whole chain, so the first exception skips every later
    ''' step and is shown only as an alert, which leaves the settings of those later loaders unset.
    ''' </summary>
    Public Sub Inicio()

        Try
            Dim myFileVersion As FileVersionInfo
            myFileVersion = FileVersionInfo.GetVersionInfo(System.Windows.Forms.Application.ExecutablePath)


            ' IsNetworkDeployed is false for a local run, and reading Deployment.CurrentVersion
            ' there would throw, so the version is appended to the caption only for
            ' network-deployed installs.
            If My.Application.IsNetworkDeployed = True Then
                BarStaticItem1.Caption += " - " + My.Application.Deployment.CurrentVersion.ToString()
            End If


            gNombreUsuario.Caption = My.Settings.usuario_nombre


            ' Spanish (Peru) culture is set before any data is loaded, so the number and date
            ' formatting and parsing that follow use that culture.
            My.Application.ChangeCulture("es-PE")

            ' The companies linked to the configured usuario_id are used. If there are none, the
            ' full company list from Lista_CB with an empty filter is used instead.
            TB_Empresa = UsuarioBL.empresaPorUsuarios(ConfigurationManager.AppSettings("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If

            cbEmpresa.DataSource = TB_Empresa
            comboEmpresa.Enabled = False
            ' A row with flag_default='S' wins. Without one, the loop assigns each row in turn, so
            ' the last company in the table ends up selected. An empty table leaves EditValue
            ' unchanged.
            Filas_Empresa = TB_Empresa.Select("flag_default='S'")
            If Filas_Empresa.Length > 0 Then

                comboEmpresa.EditValue = Filas_Empresa(0).Item("idempresa")
            Else

                For Each FE As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = FE.Item("idempresa")


                Next
            End If
            comboEmpresa.Enabled = True

            ' The chosen id is matched as a quoted string. For the matching row, the window title
            ' is set and the id is copied into both codigo_empresa and idempresa, which Empresa
            ' and other loaders read. With no match, both settings keep their old values.
            Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each FE As DataRow In Filas_Empresa
                Me.Text = FE.Item("empresa")
                ConfigurationManager.AppSettings.Set("codigo_empresa", FE.Item("idempresa"))
                ConfigurationManager.AppSettings.Set("idempresa", FE.Item("idempresa"))
            Next


            ' The accounts-receivable button is visible for the Cajero credential and for the
            ' credential values 155, 188 and 189, and hidden for every other credential.
            If CredencialSistema = eCredencial.Cajero Or CredencialSistema = 155 _
                Or CredencialSistema = 188 Or CredencialSistema = 189 Then
                Me.btnCuentasXCobrar.Visibility = BarItemVisibility.Always
            Else
                Me.btnCuentasXCobrar.Visibility = BarItemVisibility.Never
            End If


            ' Libro_Automatico, Empresa and the loaders after them depend on the company settings
            ' written above. The last five calls of this list run only here, not in
            ' Cambiar_Empresa.
            Libro_Automatico()
            Empresa()
            Tipo_Cambio()
            Pto_Vta()
            Lista_Precios()
            Caja_Reg()
            Prmtro()
            parametrosEmpresa()
            paramEmpresa()
            parametrosPuntos()
            PromocionesCampanias()
            Liquidaciones()
            valesAutomaticos()
            promociones_cruzadas_vigentes()

            ' Production buttons appear only when key BOTONES_PRODUCCION in section Configuracion
            ' is exactly ACTIVAR. A missing key returns the empty default and hides them.
            If mINI.IniGet(General.RutaIni, "Configuracion", "BOTONES_PRODUCCION", String.Empty) = "ACTIVAR" Then
                btnListaVentas.Visibility = BarItemVisibility.Always
                btnGiftCard.Visibility = BarItemVisibility.Always
                btnNotaCredito.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnListaVentas.Visibility = BarItemVisibility.Never
                btnGiftCard.Visibility = BarItemVisibility.Never
                btnNotaCredito.Visibility = BarItemVisibility.Never
            End If

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
     
    ''' <summary>
    ''' Sends the branch id and the version_sistema setting to Venta_BL.Grabar_Version.
    ''' </summary>
    Private Sub Grabar_Version()
        Venta_BL.Grabar_Version(ConfigurationManager.AppSettings("idsucursal"), ConfigurationManager.AppSettings("version_sistema"))
    End Sub

    ''' <summary>
    ''' Stores the branch's cross-promotion flag both in the shared flag_promocion_cruzada field and
    ''' as a setting. Each load also resets pc_flag_entre_empresas to False.
    ''' </summary>
    Private Sub promociones_cruzadas_vigentes()

        Dim BL As New PromocionesCruzadas_BL
        flag_promocion_cruzada = BL.FlagPromocionesCruzadasVigentes(ConfigurationManager.AppSettings("idsucursal"))
        ConfigurationManager.AppSettings.Set("flag_promocion_cruzada", flag_promocion_cruzada)
        ConfigurationManager.AppSettings.Set("pc_flag_entre_empresas", False)

    End Sub
    ''' <summary>
    ''' Fills four shared tables, each queried by idsucursal: the active automatic vouchers and
    ''' their application tables (general, by category and by season).
    ''' </summary>
    Public Sub valesAutomaticos()

        Dim BL As New ValeAutomatico_BL
        TBValesAutomaticos = BL.ValesAutomaticosVigentes(ConfigurationManager.AppSettings("idsucursal"))
        TBValesXAplicar = BL.ValesAutomaticosAplicacion(ConfigurationManager.AppSettings("idsucursal"))
        TBValesXAplicarCategoria = BL.ValesAutomaticosAplicacionCategoria(ConfigurationManager.AppSettings("idsucursal"))
        TBValesXAplicarTemporada = BL.ValesAutomaticosAplicacionTemporada(ConfigurationManager.AppSettings("idsucursal"))


    End Sub

    Public Sub PromocionesCampanias()

        TBPromociones = PromocionesCampanias_BL.traerCampanias()

    End Sub

    ''' <summary>
    ''' Loads the branch's open clearance sales by brand into TBLiquidaciones, and stores the
    ''' branch's brand code in codigo_marca_sucursal.
    ''' </summary>
    Public Sub Liquidaciones()

        Dim Blq As New Liquidaciones_BL
        TBLiquidaciones = Blq.traerLiquidacionesAbiertasPorMarca(ConfigurationManager.AppSettings("idsucursal"))
        codigo_marca_sucursal = Sucursal_BL.traerMarcaPorSucursal(ConfigurationManager.AppSettings("idsucursal"))

    End Sub

    ''' <summary>
    ''' Runs only when flag_pago_puntos is exactly S. It loads the points parameters, shows the
    ''' rpPuntos ribbon page captioned with the card name and loads the participating branches.
    ''' Otherwise rpPuntos keeps its designer visibility.
    ''' </summary>
    Public Sub parametrosPuntos()

        If ConfigurationManager.AppSettings("flag_pago_puntos") = "S" Then


            BEParametrosPuntos = BLParametrosPuntos.traerParametros()
            rpPuntos.Text = BEParametrosPuntos.nombre_tarjeta
            rpPuntos.Visible = True
            TBPuntosSucursales = BLParametrosPuntos.traerSucursales()
        End If

    End Sub

    ''' <summary>
    ''' Keeps the IGV rate row for the current year and month. For example, in March the filter is
    ''' anio=&lt;year&gt; and mes=3. If several rows match, the last one written wins. If none
    ''' match, igv keeps its previous value.
    ''' </summary>
    Public Sub Prmtro()

        Dim TBParamIgv As New DataTable

        TBParamIgv = Parametro_BL.Lista_CB_Tasa_IGV()

        For Each dr As DataRow In TBParamIgv.Select("anio=" & Now.Year & " and mes=" & Now.Month)
            ConfigurationManager.AppSettings.Set("igv", dr.Item("tasa_igv"))

        Next

    End Sub
    ''' <summary>
    ''' Copies three company flags from the returned Hashtable into AppSettings under the same
    ''' names.
    ''' </summary>
    Public Sub parametrosEmpresa()
        Dim htparamempresa As New Hashtable
        htparamempresa = Parametro_BL.parametrosPorEmpresa()
        ConfigurationManager.AppSettings.Set("flag_tiene_pos", htparamempresa.Item("flag_tiene_pos"))
        ConfigurationManager.AppSettings.Set("flag_tiene_ticket", htparamempresa.Item("flag_tiene_ticket"))
        ConfigurationManager.AppSettings.Set("flag_numerador_caja", htparamempresa.Item("flag_numerador_caja"))
    End Sub

    ''' <summary>
    ''' From the commercial sales parameters, only the annulment reason is kept, under
    ''' motivo_anulacion_pos.
    ''' </summary>
    Public Sub paramEmpresa()
        Dim BEParamVenta As New ParametroComercialVenta_BE
        BEParamVenta = ParametroComercialVenta_BL.Obtener(False)
        ConfigurationManager.AppSettings.Set("motivo_anulacion_pos", BEParamVenta.Motivo_Anulacion)
    End Sub

    ''' <summary>
    ''' Reads today's rate for currency 02. When the commercial rate is zero, TipoCambioCero first
    ''' overwrites BE_Tipo_Cambio with the year's latest rate, so the settings below receive that
    ''' fallback. The IIf calls fall back to the module fields only when the entity still holds
    ''' zero. Both branches then write the same three values.
    ''' </summary>
    Public Sub Tipo_Cambio()

        BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date)

        If CDbl(BE_Tipo_Cambio.Tipo_Cambio_Comercial) = 0 Then
            TipoCambioCero()
            ConfigurationManager.AppSettings.Set("tipo_cambio_pos", IIf(BE_Tipo_Cambio.Tipo_Cambio_Comercial = 0, Tipo_Cambio_Comercial, BE_Tipo_Cambio.Tipo_Cambio_Comercial))
            ConfigurationManager.AppSettings.Set("tipo_cambio_venta", IIf(BE_Tipo_Cambio.TC_Venta = 0, TC_Venta, BE_Tipo_Cambio.TC_Venta))
            My.Settings.tipo_cambio = IIf(BE_Tipo_Cambio.Tipo_Cambio_Comercial = 0, Tipo_Cambio_Comercial, BE_Tipo_Cambio.Tipo_Cambio_Comercial)
        Else
            ConfigurationManager.AppSettings.Set("tipo_cambio_pos", IIf(BE_Tipo_Cambio.Tipo_Cambio_Comercial = 0, Tipo_Cambio_Comercial, BE_Tipo_Cambio.Tipo_Cambio_Comercial))
            ConfigurationManager.AppSettings.Set("tipo_cambio_venta", IIf(BE_Tipo_Cambio.TC_Venta = 0, TC_Venta, BE_Tipo_Cambio.TC_Venta))
            My.Settings.tipo_cambio = IIf(BE_Tipo_Cambio.Tipo_Cambio_Comercial = 0, Tipo_Cambio_Comercial, BE_Tipo_Cambio.Tipo_Cambio_Comercial)
        End If

    End Sub

    ''' <summary>
    ''' Takes the last row for currency 02 in the year's list and copies its commercial and sale
    ''' rates into the module fields, the entity and the tipo_cambio setting. If the year has no
    ''' such row, nothing changes and the caller still sees zero.
    ''' </summary>
    Public Sub TipoCambioCero()

        TBTipoCambio = Tipo_Cambio_BL.Listar_Ultimo_TC(Year(Now.Date))
        Dim FilasTC As DataRow() = TBTipoCambio.Select("codigo_moneda='02'")

        If FilasTC.Length <> 0 Then
            Tipo_Cambio_Comercial = FilasTC(FilasTC.Length - 1).Item("tipo_cambio_comercial")
            TC_Venta = FilasTC(FilasTC.Length - 1).Item("tc_venta")
            BE_Tipo_Cambio.Tipo_Cambio_Comercial = Tipo_Cambio_Comercial
            BE_Tipo_Cambio.TC_Venta = TC_Venta
            ConfigurationManager.AppSettings.Set("tipo_cambio", Tipo_Cambio_Comercial)
        End If

    End Sub

    ''' <summary>
    ''' Closes and disposes every MDI child before switching company. It then reruns only the first
    ''' nine loaders of Inicio. Points, promotions, clearance sales and vouchers stay as they were
    ''' loaded at startup.
    ''' </summary>
    Public Sub Cambiar_Empresa()

        Try

            For Each FormHijo As Form In Me.MdiChildren
                FormHijo.Close()
                FormHijo.Dispose()
            Next

            ' A non-numeric value, for example an empty one, keeps the previous company settings,
            ' but the loaders below still run against them.
            If IsNumeric(comboEmpresa.EditValue) Then
                Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
                For Each FE As DataRow In Filas_Empresa
                    Me.Text = FE.Item("empresa")
                    ConfigurationManager.AppSettings.Set("codigo_empresa", FE.Item("idempresa"))
                    ConfigurationManager.AppSettings.Set("idempresa", FE.Item("idempresa"))
                Next
            End If

            Libro_Automatico()
            Empresa()
            Tipo_Cambio()
            Pto_Vta()
            Lista_Precios()
            Caja_Reg()
            Prmtro()
            parametrosEmpresa()
            paramEmpresa()

        Catch ex As Exception
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    ''' <summary>
    ''' Looks up each accounting book by its fixed name and stores its code under the matching
    ''' setting. The flag_asiento_auto_anulado setting is S only for the Contador credential and N
    ''' for any other.
    ''' </summary>
    Public Sub Libro_Automatico()

        Dim BELibro As New Libro_Contable_BE.DetalleBE

        BELibro = Libro_Contable_BL.Obtener_Detalles("COMPENSACIONES")
        ConfigurationManager.AppSettings.Set("codigo_libro_compensacion", BELibro.Codigo_Libro)

        BELibro = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE COMPRAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_compra", BELibro.Codigo_Libro)

        BELibro = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE HONORARIOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_honorario", BELibro.Codigo_Libro)

        BELibro = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - EGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_egreso", BELibro.Codigo_Libro)

        BELibro = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_venta", BELibro.Codigo_Libro)

        BELibro = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - INGRESOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_ingreso", BELibro.Codigo_Libro)

        BELibro = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - TRANSFERENCIAS")
        ConfigurationManager.AppSettings.Set("codigo_libro_transferencia", BELibro.Codigo_Libro)

        BELibro = Libro_Contable_BL.Obtener_Detalles("LETRAS POR PAGAR")
        ConfigurationManager.AppSettings.Set("codigo_libro_letra_x_pagar", BELibro.Codigo_Libro)

        BELibro = Libro_Contable_BL.Obtener_Detalles("DOCUMENTOS ANULADOS")
        ConfigurationManager.AppSettings.Set("codigo_libro_anulado", BELibro.Codigo_Libro)

        If CredencialSistema = eCredencial.Contador Then
            ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "S"
        Else
            ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "N"
        End If

    End Sub

    ''' <summary>
    ''' The bonus skins are registered and form skinning is enabled before InitializeComponent, so
    ''' the designer-created controls are built with those skins available.
    ''' </summary>
    Public Sub New()

        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        DevExpress.Skins.SkinManager.EnableFormSkins()

        InitializeComponent()

    End Sub

    Public Sub MyHandler(ByVal sender As Object, ByVal args As UnhandledExceptionEventArgs)

    End Sub

    ''' <summary>
    ''' Copies the selected company's data into AppSettings for reports and electronic invoicing. It
    ''' then refreshes the card images and, when the company carries certificate bytes, writes them
    ''' to disk.
    ''' </summary>
    Public Sub Empresa()

        Dim BEEmpresa As Empresa_BE

        BEEmpresa = New Empresa_BE
        BEEmpresa = Empresa_BL.Obtener(ConfigurationManager.AppSettings("idempresa"), False, True)

        ConfigurationManager.AppSettings.Set("direccion_empresa", BEEmpresa.Direccion)
        ConfigurationManager.AppSettings.Set("telefono_empresa", BEEmpresa.Telefono)
        ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", BEEmpresa.Cabecera_Reporte)
        ConfigurationManager.AppSettings.Set("ruc_empresa", BEEmpresa.RUC)
        ConfigurationManager.AppSettings.Set("idsucursal_fiscal", BEEmpresa.idsucursal_fiscal)
        ConfigurationManager.AppSettings.Set("idsucursal_cd", BEEmpresa.idsucursal_cd)
        ConfigurationManager.AppSettings.Set("RazonSocialEmisor", BEEmpresa.Empresa)
        ConfigurationManager.AppSettings.Set("NombreComercialEmisor", BEEmpresa.Empresa)
        ConfigurationManager.AppSettings.Set("RucEmisor", BEEmpresa.RUC)
        ConfigurationManager.AppSettings.Set("RISunat", BEEmpresa.RiSunat)
        ' The certificate path is a fixed local folder joined with the company's certificate file
        ' name. SaveCertificadoPFX later writes to exactly this setting.
        ConfigurationManager.AppSettings.Set("CERTIFICADO", "C:\\Torberio-Data\\CPE\\" + BEEmpresa.Certificado_Nombre)
        ConfigurationManager.AppSettings.Set("CERTIFICADOCLAVE", BEEmpresa.Certificado_Clave)
        ConfigurationManager.AppSettings.Set("DIRECCION_FISCAL1", BEEmpresa.DIRECCION_FISCAL1)
        ConfigurationManager.AppSettings.Set("DIRECCION_FISCAL2", BEEmpresa.DIRECCION_FISCAL2)
        ConfigurationManager.AppSettings.Set("IsFacElectronica", 1)

        ' IsFacElectronica was set to 1 just above, so this check always holds. For idempresa 4,
        ' both issuer name settings are replaced by a fixed name instead of the company name.
        If ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
            If ConfigurationManager.AppSettings("idempresa") = 4 Then
                ConfigurationManager.AppSettings.Set("RazonSocialEmisor", "COMERCIAL MODELO")
                ConfigurationManager.AppSettings.Set("NombreComercialEmisor", "COMERCIAL MODELO")
            End If
        End If

        ActualizarImagenesTarjeta()

        If BEEmpresa.Certificado_pfx IsNot Nothing Then
            SaveCertificadoPFX(BEEmpresa.Certificado_pfx)
        End If

    End Sub

    ''' <summary>
    ''' Business-logic instance reused by ActualizarImagenesTarjeta for both the full card list and
    ''' the per-card image query.
    ''' </summary>
    Dim BLFormaPagoComercial As New FormaPagoComercial_BL

    ''' <summary>
    ''' TbImages receives a copy of the card list at the end of each image refresh.
    ''' </summary>
    Dim TbArchivos, TbImages As New DataTable

    ''' <summary>
    ''' Makes sure a local JPG exists for each credit-card payment method. For each missing file it
    ''' requeries that single card with images (first argument S) and writes the image bytes. A card
    ''' whose imagen is DBNull gets no file and is requeried on every run.
    ''' </summary>
    Private Sub ActualizarImagenesTarjeta()

        Dim ExistsImageTarjeta As Boolean
        Dim PathTarjetas As String = ConfigurationManager.AppSettings("TARJETASPATH")
        Dim PathCertificados As String = ConfigurationManager.AppSettings("CERTIFICADOPATH")
        Dim NameImageTarjeta As String = String.Empty
        Dim TBImageTarjeta As DataTable
        Dim TarjetasDT As DataTable = BLFormaPagoComercial.Listar_Todos_Tarjetas_Credito("", "")

        If Not (Directory.Exists(PathTarjetas)) Then
            Directory.CreateDirectory(PathTarjetas)
        End If

        For Each rowIM As DataRow In TarjetasDT.Rows

            ExistsImageTarjeta = My.Computer.FileSystem.FileExists(PathTarjetas + "\\" & rowIM.Item("codigo_forma_pagoventa") & ".JPG")

            If Not (ExistsImageTarjeta) Then

                ' Single quotes in the code are doubled so the value can sit inside the quoted
                ' filter string.
                TBImageTarjeta = BLFormaPagoComercial.Listar_Todos_Tarjetas_Credito("S", " codigo_forma_pagoventa ='" & rowIM.Item("codigo_forma_pagoventa").ToString().Replace("'", "''") & "'")

                ' This assumes the filtered query returns at least one row. An empty result throws
                ' here, and the exception reaches the caller's alert through Empresa.
                NameImageTarjeta = TBImageTarjeta.Rows(0).Item("codigo_forma_pagoventa").ToString + ".jpg"

                If Not (IsDBNull(TBImageTarjeta.Rows(0).Item("imagen"))) Then

                    File.WriteAllBytes(PathTarjetas + "\\" + NameImageTarjeta, CType(TBImageTarjeta.Rows(0).Item("imagen"), Byte()))

                End If

            Else

            End If

        Next

        ' The certificate folder is created here as well as in SaveCertificadoPFX, so it exists
        ' even when the company has no stored certificate.
        If Not (Directory.Exists(PathCertificados)) Then
            Directory.CreateDirectory(PathCertificados)
        End If

        TbImages = TarjetasDT.Copy
    End Sub

    ''' <summary>
    ''' Creates the electronic-invoicing working folders named by the SPMLog, XML, PDF, ZIP,
    ''' PDFTOPRINT, PROCESADO and CERTIFICADOPATH settings. It then writes the certificate bytes to
    ''' the CERTIFICADO path.
    ''' </summary>
    Private Sub SaveCertificadoPFX(ByVal CertificadoPFX As Byte())
        Dim ExistCertiFicadoPFX As Boolean
        Dim CertificadoP12Path As String = ConfigurationManager.AppSettings("CERTIFICADO")
        Dim SpmLogPath As String = ConfigurationManager.AppSettings("SPMLog")
        Dim XMLPath As String = ConfigurationManager.AppSettings("XML")
        Dim PDFPath As String = ConfigurationManager.AppSettings("PDF")
        Dim ZIPPath As String = ConfigurationManager.AppSettings("ZIP")
        Dim PDFTOPRINTPath As String = ConfigurationManager.AppSettings("PDFTOPRINT")
        Dim PROCESADOPath As String = ConfigurationManager.AppSettings("PROCESADO")
        Dim PathCertificados As String = ConfigurationManager.AppSettings("CERTIFICADOPATH")

        If Not (Directory.Exists(SpmLogPath)) Then
            Directory.CreateDirectory(SpmLogPath)
        End If

        If Not (Directory.Exists(XMLPath)) Then
            Directory.CreateDirectory(XMLPath)
        End If

        If Not (Directory.Exists(PDFPath)) Then
            Directory.CreateDirectory(PDFPath)
        End If

        If Not (Directory.Exists(ZIPPath)) Then
            Directory.CreateDirectory(ZIPPath)
        End If

        If Not (Directory.Exists(PDFTOPRINTPath)) Then
            Directory.CreateDirectory(PDFTOPRINTPath)
        End If

        If Not (Directory.Exists(PROCESADOPath)) Then
            Directory.CreateDirectory(PROCESADOPath)
        End If

        If Not (Directory.Exists(PathCertificados)) Then
            Directory.CreateDirectory(PathCertificados)
        End If

        'CERTIFICADO PFX '
        ExistCertiFicadoPFX = My.Computer.FileSystem.FileExists(CertificadoP12Path)


        ' An existing file at the certificate path is kept as it is, even if the stored bytes
        ' differ, so a changed certificate under the same file name is not written.
        If Not (ExistCertiFicadoPFX) Then

            'GUARDAR LOCAL '
            File.WriteAllBytes(CertificadoP12Path, CertificadoPFX)

        Else

        End If

    End Sub
   
    ''' <summary>
    ''' Opens the cash-sales form modally, so the main window waits until it is closed.
    ''' </summary>
    Private Sub btnVentasEfectivo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim venEfectivo As New VentasEfectivo
        venEfectivo.ShowDialog()

    End Sub

    ''' <summary>
    ''' A new instance is created on each click and has not been shown yet, so its Visible check is
    ''' false and a fresh MDI child is opened every time.
    ''' </summary>
    Private Sub btnRegistroVentas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim Form As New Tran_Documento_Venta
        Form.MdiParent = Me
        If Form.Visible Then
            Form.Focus()
            Exit Sub
        End If


        Form.Show()
    End Sub


End Class
