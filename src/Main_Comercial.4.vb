' Sets up the main ribbon window of the commercial module. Inicio picks the active company and
' shows or hides menu items by the system credential and the machine name. It then copies company,
' accounting-book, exchange-rate, point-of-sale and price-list data into application settings,
' where other forms read them. The steps run in a fixed order because later ones read values
' written by earlier ones, such as the exchange-rate fields TipoCambioCero fills before
' Tipo_Cambio uses them. Cambiar_Empresa closes open child windows and switches company, and each
' remaining handler opens one form from a ribbon button.
Imports System.Deployment
Imports DevExpress.XtraEditors
Imports Mantenimientos.Win
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic

Partial Public Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Rows of TB_Empresa matching the selected company id, refreshed by Inicio and by
    ''' Cambiar_Empresa before they copy the company name and id into the title and settings.
    ''' </summary>
    Dim Filas_Empresa As DataRow()
    ''' <summary>
    ''' Commercial dollar rate from the last matching row returned for the current year.
    ''' TipoCambioCero fills it, and Tipo_Cambio uses it only when the tipo_cambio_pos setting is
    ''' zero.
    ''' </summary>
    Private Tipo_Cambio_Comercial As Decimal
    ''' <summary>
    ''' Sale dollar rate from the same row as Tipo_Cambio_Comercial, used by Tipo_Cambio only when
    ''' the tipo_cambio_venta setting is zero.
    ''' </summary>
    Private TC_Venta As Decimal
    ''' <summary>
    ''' Runs the whole startup sequence inside one Try, so an exception in any step skips every
    ''' later step and only raises an alert. For example, a failure in Empresa leaves Tipo_Cambio,
    ''' Pto_Vta and Lista_Precios unrun.
    ''' </summary>
    Public Sub Inicio()
        Try
            valida_usuario()
            ' Must come before Tipo_Cambio, which falls back on the two rate fields this call
            ' fills.
            TipoCambioCero()
            gNombreUsuario.Caption = My.Settings.usuario_nombre

            My.Application.ChangeCulture("es-PE")

            ' Loads the companies linked to the user id held in settings; when that gives no rows,
            ' the full company list with an empty filter is used instead.
            TB_Empresa = UsuarioBL.empresaPorUsuarios(System.Configuration.ConfigurationManager.AppSettings.Get("usuario_id"))
            If TB_Empresa.Rows.Count = 0 Then
                TB_Empresa = Empresa_BL.Lista_CB("")
            End If

            cbEmpresa.DataSource = TB_Empresa
            ' The combo stays disabled while its value is set in code and is re-enabled below;
            ' Cambiar_Empresa tests Enabled before calling Pto_Vta.
            comboEmpresa.Enabled = False
            ' The default company is the row flagged 'S'. Without one, the loop leaves the last
            ' row selected: for rows with ids 1, 3 and 7, the combo ends on 7.
            Dim filas = TB_Empresa.Select("flag_default='S'")
            If filas.Length > 0 Then
                comboEmpresa.EditValue = filas(0)("idempresa")
            Else
                For Each drw As DataRow In TB_Empresa.Rows
                    comboEmpresa.EditValue = (drw("idempresa"))
                Next
            End If
            comboEmpresa.Enabled = True
            ' Filters by the text of the selected id. Each matching row overwrites the window
            ' title and codigo_empresa, so the last match wins. Only codigo_empresa is written
            ' here, not idempresa.
            Filas_Empresa = TB_Empresa.Select("idempresa='" & comboEmpresa.EditValue & "'")
            For Each fila As DataRow In Filas_Empresa
                Me.Text = fila("empresa")
                Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", fila("idempresa"))

            Next
            ' CurrentVersion is only available to an application launched through ClickOnce
            ' deployment, so the version is appended only in that case.
            If My.Application.IsNetworkDeployed Then
                BarStaticItem1.Caption += " - " + My.Application.Deployment.CurrentVersion.ToString
            End If
            ' Item visibility below depends on General.CredencialSistema; the SYNEVANCorp
            ' credential sees every item toggled here.
            If General.CredencialSistema = General.eCredencial.SYNEVANCorp Then
                btnContabilizarVentasCredito.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnContabilizarVentasCredito.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            Dim Mi_Maquina As String = Definiciones.Maquina
            ' This item is also shown on two specific machine names, whatever the credential.
            If General.CredencialSistema = General.eCredencial.SYNEVANCorp Or Mi_Maquina = "EVLALIN-PC" Or Mi_Maquina = "LENOVO-PC" Then
                btnConbilizarVentas.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnConbilizarVentas.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            If CInt(General.CredencialSistema) = General.eCredencial.SRUserName Or General.CredencialSistema = General.eCredencial.SYNEVANCorp Then
                btnReporteDAOT.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnReporteDAOT.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If


            If CInt(General.CredencialSistema) = General.eCredencial.LorvoTro_Name Or General.CredencialSistema = General.eCredencial.SYNEVANCorp Or CInt(General.CredencialSistema) = General.eCredencial.Dalravex_Name Then
                Me.FichaIndicadores.Visible = True
            Else
                Me.FichaIndicadores.Visible = False
            End If
            If CInt(General.CredencialSistema) = General.eCredencial.LorvoTro_Name Or General.CredencialSistema = General.eCredencial.SYNEVANCorp Then
                btnListaClientesPC.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnListaClientesPC.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ' Each of these calls writes application settings that forms read later; Empresa reads
            ' the idempresa setting rather than the combo.
            Cargar_Variables()
            Libro_Automatico()

            Empresa()


            Tipo_Cambio()
            Pto_Vta()
            Lista_Precios()

            parametros()

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)

        End Try
    End Sub

    Public Sub parametros()
    End Sub
    ''' <summary>
    ''' Does nothing for the TelnoLin and DORBERIA_Name credentials. Otherwise it fetches today's
    ''' rate for currency "02", and a zero commercial rate opens TipoCambioEdit modally in new mode
    ''' so the rate can be entered. After that, each rate setting still at zero takes the year's
    ''' latest value: tipo_cambio_pos "0" with a latest rate of 3.75 becomes 3.75, while a non-zero
    ''' setting is left as it is.
    ''' </summary>
    Public Sub Tipo_Cambio()
        If General.CredencialSistema <> General.eCredencial.TelnoLin Then
            If General.CredencialSistema <> General.eCredencial.DORBERIA_Name Then
                BE_Tipo_Cambio = Tipo_Cambio_BL.Obtener("02", Now.Date)
                If Convert.ToDouble(BE_Tipo_Cambio.Tipo_Cambio_Comercial) = 0 Then
                    Dim Tipo_Cambio_Edit As New TipoCambioEdit
                    Tipo_Cambio_Edit.Flag_Pos = False
                    Tipo_Cambio_Edit.Nuevo = True
                    Tipo_Cambio_Edit.Fecha = Nothing
                    Tipo_Cambio_Edit.Codigo_Moneda = ""
                    Tipo_Cambio_Edit.ShowDialog()
                End If

                If CDbl(Configuration.ConfigurationManager.AppSettings.Get("tipo_cambio_pos")) = 0 Then
                    Configuration.ConfigurationManager.AppSettings.Set("tipo_cambio_pos", Tipo_Cambio_Comercial)
                End If
                If CDbl(Configuration.ConfigurationManager.AppSettings.Get("tipo_cambio_venta")) = 0 Then
                    Configuration.ConfigurationManager.AppSettings.Set("tipo_cambio_venta", TC_Venta)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps the last row of the currency '02' rows returned for the current year. If there are
    ''' none, both fields keep their earlier values, which are zero on the first call.
    ''' </summary>
    Public Sub TipoCambioCero()
        TBTipoCambio = Tipo_Cambio_BL.Listar_Ultimo_TC(DateAndTime.Year(Now.Date))
        Dim Cambio_Dolar As DataRow() = TBTipoCambio.Select("codigo_moneda='02'")
        ' A non-zero Length counts as True, so the last row is read only when at least one row
        ' exists.
        If Cambio_Dolar.Length Then
            Tipo_Cambio_Comercial = Cambio_Dolar(Cambio_Dolar.Length - 1)("tipo_cambio_comercial")
            TC_Venta = Cambio_Dolar(Cambio_Dolar.Length - 1)("tc_venta")
        End If

    End Sub
    ''' <summary>
    ''' A positive id selects that company in the combo and uses it. Otherwise the combo's current
    ''' value is used. Exceptions raise the same support alert as Inicio.
    ''' </summary>
    Public Sub Cambiar_Empresa(Optional id As Integer = 0)
        Try

            Dim IdEmpresa As Integer
            ' MdiChildren returns an array snapshot, so closing and disposing forms inside the
            ' loop does not disturb the iteration. Only the child whose Name equals
            ' ventana_no_cierra stays open.
            For Each MdiChild As Form In Me.MdiChildren
                If MdiChild.Name = ventana_no_cierra Then
                Else
                    MdiChild.Close()
                    MdiChild.Dispose()
                End If
            Next

            If (id > 0) Then
                IdEmpresa = id
                comboEmpresa.EditValue = id
            Else
                IdEmpresa = comboEmpresa.EditValue
            End If


            ' A non-numeric combo value, such as an empty selection, skips the settings update and
            ' the reload.
            If IsNumeric(comboEmpresa.EditValue) Then
                Filas_Empresa = TB_Empresa.Select("idempresa='" & IdEmpresa & "'")
                For Each fila As DataRow In Filas_Empresa
                    Me.Text = fila("empresa")
                    Configuration.ConfigurationManager.AppSettings.Set("codigo_empresa", fila("idempresa"))
                    ' Unlike Inicio, this also writes idempresa, which Empresa reads to load the
                    ' company record.
                    Configuration.ConfigurationManager.AppSettings.Set("idempresa", fila("idempresa"))
                Next
                ' Repeats the full Inicio sequence only while IsInitializing is true. Pto_Vta runs
                ' first, and only when the combo is enabled.
                If Me.IsInitializing Then
                    If comboEmpresa.Enabled Then
                        Pto_Vta()
                    End If
                    Inicio()
                End If
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up each accounting book by its fixed name and stores its code under its own settings
    ''' key, where posting code can read it. A failed lookup raises to the caller's Catch.
    ''' </summary>
    Public Sub Libro_Automatico()
        Dim Beb_Libro_Det As New Libro_Contable_BE.DetalleBE

        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("COMPENSACIONES")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_compensacion", Beb_Libro_Det.Codigo_Libro)
        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE COMPRAS")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_compra", Beb_Libro_Det.Codigo_Libro)
        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE HONORARIOS")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_honorario", Beb_Libro_Det.Codigo_Libro)
        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - EGRESOS")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_egreso", Beb_Libro_Det.Codigo_Libro)
        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("REGISTRO DE VENTAS")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_venta", Beb_Libro_Det.Codigo_Libro)
        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - INGRESOS")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_ingreso", Beb_Libro_Det.Codigo_Libro)
        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("CAJA Y BANCOS - TRANSFERENCIAS")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_transferencia", Beb_Libro_Det.Codigo_Libro)
        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("LETRAS POR PAGAR")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_letra_x_pagar", Beb_Libro_Det.Codigo_Libro)
        Beb_Libro_Det = Libro_Contable_BL.Obtener_Detalles("DOCUMENTOS ANULADOS")
        Configuration.ConfigurationManager.AppSettings.Set("codigo_libro_anulado", Beb_Libro_Det.Codigo_Libro)

        ' Automatic entries for voided documents are switched on with "S" only for the
        ' ObtaVia_Name credential; every other credential gets "N".
        If General.CredencialSistema = General.eCredencial.ObtaVia_Name Then
            Configuration.ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "S"
        Else
            Configuration.ConfigurationManager.AppSettings("flag_asiento_auto_anulado") = "N"
        End If
    End Sub
    Public Sub Cargar_Variables()
    End Sub
    ''' <summary>
    ''' Loads the company whose id is in the idempresa setting and copies its address, phone, report
    ''' header, RUC, perception-agent flag and electronic-invoicing issuer data into settings. It
    ''' ends by writing the certificate file when the record carries one.
    ''' </summary>
    Public Sub Empresa()
        Dim BE_Emp As New Empresa_BE
        BE_Emp = Empresa_BL.Obtener(CInt(Configuration.ConfigurationManager.AppSettings.Get("idempresa")), True, True)

        Configuration.ConfigurationManager.AppSettings.Set("direccion_empresa", BE_Emp.Direccion)
        Configuration.ConfigurationManager.AppSettings.Set("telefono_empresa", BE_Emp.Telefono)
        Configuration.ConfigurationManager.AppSettings.Set("cabecera_reporte_empresa", BE_Emp.Cabecera_Reporte)
        Configuration.ConfigurationManager.AppSettings.Set("ruc_empresa", BE_Emp.RUC)

        Configuration.ConfigurationManager.AppSettings.Set("flag_agente_percepcion", BE_Emp.flag_agente_percepcion)
        ''Factura Electronica
        Configuration.ConfigurationManager.AppSettings.Set("RazonSocialEmisor", BE_Emp.Empresa)
        Configuration.ConfigurationManager.AppSettings.Set("NombreComercialEmisor", BE_Emp.Empresa)
        Configuration.ConfigurationManager.AppSettings.Set("RucEmisor", BE_Emp.RUC)
        Configuration.ConfigurationManager.AppSettings.Set("RISunat", BE_Emp.RiSunat)

        ' The certificate path is a fixed folder plus the certificate file name from the company
        ' record; SaveCertificadoPFX writes the file to this path.
        Configuration.ConfigurationManager.AppSettings.Set("CERTIFICADO", "C:\\Torberio-Data\\CPE\\" & BE_Emp.Certificado_Nombre)
        Configuration.ConfigurationManager.AppSettings.Set("CERTIFICADOCLAVE", BE_Emp.Certificado_Clave)


        ' When electronic invoicing is "1" and the company id is 4, both issuer names are replaced
        ' with fixed text, overriding the values set just above.
        If Configuration.ConfigurationManager.AppSettings("IsFacElectronica").Equals("1") Then
            If Convert.ToDouble(Configuration.ConfigurationManager.AppSettings.Get("idempresa")) = 4 Then
                Configuration.ConfigurationManager.AppSettings.Set("RazonSocialEmisor", "EMPRESA EJEMPLO S.R.L.")
                Configuration.ConfigurationManager.AppSettings.Set("NombreComercialEmisor", "EMPRESA EJEMPLO S.R.L.")
            End If
        End If

        ' The certificate file is written only when the company record carries certificate bytes.
        If BE_Emp.Certificado_pfx IsNot Nothing Then
            SaveCertificadoPFX(BE_Emp.Certificado_pfx)
        End If

    End Sub
    ''' <summary>
    ''' Creates the log, XML, PDF, ZIP, print, processed and certificate folders named in settings,
    ''' skipping any that already exist. It then writes the certificate to the CERTIFICADO path only
    ''' when no file is there. An existing file is never overwritten, so a new certificate saved
    ''' under the same name keeps the old file on disk.
    ''' </summary>
    Private Sub SaveCertificadoPFX(ByVal CertificadoPFX As Byte())

        Dim Path_Master As String = Configuration.ConfigurationManager.AppSettings("CERTIFICADO")
        Dim Path_Local_Log As String = Configuration.ConfigurationManager.AppSettings("SPMLog")
        Dim Path_Local_Xml As String = Configuration.ConfigurationManager.AppSettings("XML")
        Dim Path_Local_Pdf As String = Configuration.ConfigurationManager.AppSettings("PDF")
        Dim Path_Local_Zip As String = Configuration.ConfigurationManager.AppSettings("ZIP")
        Dim Path_Local_PDFTOPRINT As String = Configuration.ConfigurationManager.AppSettings("PDFTOPRINT")
        Dim Path_Local_PROCESADO As String = Configuration.ConfigurationManager.AppSettings("PROCESADO")

        Dim File_Exist As Boolean


        Dim Path_CertificadoPFX As String = Configuration.ConfigurationManager.AppSettings("CERTIFICADOPATH")
        If Not System.IO.Directory.Exists(Path_Local_Log) Then
            System.IO.Directory.CreateDirectory(Path_Local_Log)
        End If
        If Not System.IO.Directory.Exists(Path_Local_Xml) Then
            System.IO.Directory.CreateDirectory(Path_Local_Xml)
        End If
        If Not System.IO.Directory.Exists(Path_Local_Pdf) Then
            System.IO.Directory.CreateDirectory(Path_Local_Pdf)
        End If
        If Not System.IO.Directory.Exists(Path_Local_Zip) Then
            System.IO.Directory.CreateDirectory(Path_Local_Zip)
        End If
        If Not System.IO.Directory.Exists(Path_Local_PDFTOPRINT) Then
            System.IO.Directory.CreateDirectory(Path_Local_PDFTOPRINT)
        End If
        If Not System.IO.Directory.Exists(Path_Local_PROCESADO) Then
            System.IO.Directory.CreateDirectory(Path_Local_PROCESADO)
        End If

        If Not System.IO.Directory.Exists(Path_CertificadoPFX) Then
            System.IO.Directory.CreateDirectory(Path_CertificadoPFX)
        End If
        ''MODIFICACIÓN DEL CERTIFICADO
        File_Exist = My.Computer.FileSystem.FileExists(Path_Master)
        If Not File_Exist Then
            System.IO.File.WriteAllBytes(Path_Master, CertificadoPFX)
        End If
    End Sub
    ''' <summary>
    ''' Opens VentasEfectivo as a modal dialog instead of through Util.launchRibbon, so the main
    ''' window waits until it closes.
    ''' </summary>
    Private Sub btnVentasEfectivo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVentasEfectivo.ItemClick
        Dim frm As New VentasEfectivo
        frm.ShowDialog()
    End Sub

    Private Sub btnRegistroVentas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistroVentas.ItemClick
        Dim frm As New Tran_Documento_Venta
        ' Opens the same sales-document form as the invoice buttons, but with flag_registroVentas
        ' set and an empty document code.
        frm.flag_registroVentas = True
        frm.Codigo_documento = ""
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnClienes_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClienes.ItemClick
        Dim frm As New Clientes
        Util.launchRibbon(Me, frm)
    End Sub
    Private Sub btnComodato_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New Comodato
        frm.MdiParent = Me
        frm.Tag = "ComotadoForm"
        Util.launchRibbon(Me, frm)

    End Sub

    Private Sub btnLiquidacionVentas_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidacionVentas.ItemClick
        ' LiquidacionesTalratro serves both sales and comodato settlements; Codigo_documento,
        ' Titulo and Tag set which one opens.
        Dim frm As New LiquidacionesTalratro
        frm.Codigo_documento = "001"
        frm.Titulo = "LIQUIDACIÓN DE VENTAS"
        frm.Tag = "ventas"
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnliquidacionComodato_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnliquidacionComodato.ItemClick
        Dim frm As New LiquidacionesTalratro
        frm.Codigo_documento = "comodato"
        frm.Titulo = "LIQUIDACIÓN DE COMODATO"
        frm.Tag = "comodato"
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnAnalisisLiquidacion_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New AnalisisLiquidacion
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnFormaPago_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFormaPago.ItemClick
        Dim frm As New FormaPagoComercial
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnVendedores_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVendedores.ItemClick
        Dim frm As New Vendedores
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnSerieDocumentos_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSerieDocumento.ItemClick
        Dim frm As New SerieDocumento
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnTipoCambio_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoCambio.ItemClick
        Dim frm As New TipoCambio
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnGuiasRemision_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGuiasRemision.ItemClick
        Dim frm As New GuiaRemision
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnFactura_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFactura.ItemClick

        Dim frm As New Tran_Documento_Venta
        ' The value holds two codes joined by ',', so inside outer single quotes it reads as
        ' '001','067'. The Tag differs for each document type, and the boleta and note buttons
        ' below follow the same pattern.
        frm.Codigo_documento = "001','067"
        frm.Tag = "Tran_Documento_Venta001"
        Util.launchRibbon(Me, frm)

    End Sub

    Private Sub btnBoleta_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBoleta.ItemClick

        Dim frm As New Tran_Documento_Venta
        frm.Codigo_documento = "002','068"
        frm.Tag = "Tran_Documento_Venta002"
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnNotaCredito_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNotaCredito.ItemClick
        Dim frm As New Tran_Documento_Venta
        frm.Codigo_documento = "003','069"
        frm.Tag = "Tran_Documento_Venta003"
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnNotaDebito_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNotaDebito.ItemClick
        Dim frm As New Tran_Documento_Venta
        frm.Codigo_documento = "004','070"
        frm.Tag = "Tran_Documento_Venta004"
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnListaPrecios_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListaPrecios.ItemClick
        Dim frm As New ListaPrecio
        ' Marks the price-list form as opened from the Comercial module.
        frm.idmodulo = General.eModulo.Comercial
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnTipoPrecio_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTipoPrecio.ItemClick
        Dim frm As New TipoPrecio
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnVentaRapida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As New VentaRapidaRetail
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnLiquidarConsignaciones_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLiquidarConsignaciones.ItemClick
        Dim frm As New LiquidiacionConsignaciones
        Util.launchRibbon(Me, frm)
    End Sub

    Private Sub btnParametros_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametros.ItemClick
        ' The parameters dialog is modal and is disposed as soon as it closes.
        Dim frm As New ParametrosComercialVentaEdit
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Refreshes inventory parameters, then calls Pto_Vta on a ParametrosComercialVentaEdit that is
    ''' never shown. Afterwards it reads the BE_Pto_Vta flags and returns early when Codigo_Auxiliar
    ''' is zero.
    ''' </summary>
    Public Sub Pto_Vta()
        Dim Inventario As New ParametrosInventariosEdit
        Inventario.actualizaParametros()
        Dim Comercial As New ParametrosComercialVentaEdit
        Comercial.Pto_Vta()

        If BE_Pto_Vta.Flag_Gift_Card = "S" Then
        Else

        End If
        If BE_Pto_Vta.Flag_Venta_Credito = "S" Then
        Else

        End If

        If BE_Pto_Vta.Flag_Fast_Food = "S" Then
        Else
            If BE_Pto_Vta.Flag_Restaurant = "S" Then
            Else
            End If
        End If

        If BE_Pto_Vta.Codigo_Auxiliar = 0 Then
            Exit Sub
        End If


    End Sub
    ''' <summary>
    ''' Loads the header of the price list whose id is in the idlista setting, then publishes its
    ''' editable-price flag, editable-discount flag and currency code to settings.
    ''' </summary>
    Public Sub Lista_Precios()
        BE_Lta_Prec = ListaPrecio_BL.Obtener_Cabecera(Configuration.ConfigurationManager.AppSettings.Get("idlista"))
        Configuration.ConfigurationManager.AppSettings.Set("flag_precio_editable", BE_Lta_Prec.Flag_Precio_Editable)
        Configuration.ConfigurationManager.AppSettings.Set("flag_descuento_editable", BE_Lta_Prec.Flag_Descuento_Editable)
        Configuration.ConfigurationManager.AppSettings.Set("codigo_moneda", BE_Lta_Prec.Codigo_Moneda)

    End Sub

End Class
