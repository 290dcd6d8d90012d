' The screens that Main_Pos_Oline opens and no module window before it (see Pantallas_Comercial.vb).
Public Class Man_Caja_Registradora : Inherits Pantalla : End Class
Public Class ListaVentas : Inherits Pantalla
    Public Property Idmodulo As Integer
    Public Property TBTarjeta As DataTable
End Class
Public Class Con_Movimiento_Cuenta_Banco : Inherits Pantalla
    Public Property Flag_pos As Boolean
    Public Property Idmodulo As Integer
End Class
''' <summary>
''' DialogoValores turns each name passed to it into one labelled TextBox. The dialog finds the
''' matching property by reflection, so each name must be spelt exactly as a public property of the
''' class. Here flag_docManual and Codigo_Documento get one row each.
''' </summary>
Public Class FacturaBoleta : Inherits DialogoValores
    Public Property flag_docManual As String
    Public Property Codigo_Documento As String
    Public Sub New()
        MyBase.New("flag_docManual", "Codigo_Documento")
    End Sub
End Class
Public Class LocalOrigen : Inherits DialogoValores
    Public Property FlagOrigen As String
    Public Sub New()
        MyBase.New("FlagOrigen")
    End Sub
End Class
Public Class FacturaBoletaNotaCreditoLocal : Inherits DialogoValores
    Public Property FlagDocManual As String
    Public Property Codigo_Documento As String
    Public Property serie_documento As String
    Public Property Documento As String
    Public Property Idtransaccion As Integer
    Public Property tipo_doc_ref As String
    Public Sub New()
        ' FlagDocManual is not in this list, so it gets no input and Aceptar never changes it.
        ' Idtransaccion is Integer, so its box shows 0 when unset, and an empty or non-numeric
        ' entry makes Aceptar throw.
        MyBase.New("Codigo_Documento", "serie_documento", "Documento", "Idtransaccion", "tipo_doc_ref")
    End Sub
End Class
Public Class VentaRapidaNuevaNCLocal : Inherits Pantalla
    Public Property serie_Ref As String
    Public Property Documento_Ref As String
    Public Property Codigo_Documento_Ref As String
    Public Property Flag_DocManual_Ref As String
    Public Property Idtransaccion As Integer
    Public Property tipo_doc_Ref As String
    Public Property Flag_Origen_NC As String
    Public Property Origen_NC As String
    Public Property Codigo_Doc As String
End Class
Public Class FacturaBoletaNotaCreditoRemoto : Inherits DialogoValores
    Public Property Codigo_Documento As String
    Public Property Numero_Serie As String
    Public Property Numero_Documento As String
    Public Property FlagDocManual As String
    Public Property idtransaccion As Integer
    Public Property tipo_doc_ref As String
    Public Sub New()
        ' All six properties are listed, so each one has an input. The order of the names sets the
        ' order of the rows, from the top.
        MyBase.New("Codigo_Documento", "Numero_Serie", "Numero_Documento", "FlagDocManual", "idtransaccion", "tipo_doc_ref")
    End Sub
End Class
Public Class StockConListaPrecios : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class ProductosVendidos : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class DevolucionDinero : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class PuntosChicMarefa_edit : Inherits Pantalla : End Class
Public Class PuntosChicMarefa : Inherits Pantalla
    Public Property Saldos As Boolean
    Public Property Movimientos As Boolean
    Public Property BotonImpresion As String
End Class
Public Class TipoDespacho : Inherits Pantalla
    Public Property Flag_regular As String
    Public Property Form_regular As Form
    Public Property Flag_consignacion As String
    Public Property Form_consignacion As Form
    Public Property Flag_merma As String
    Public Property Form_merma As Form
    Public Property Formulario As Form
    Public Property Idmodulo As Integer
    ''' <summary>
    ''' DropDownList lets the user only pick one of the offered labels, never type one.
    ''' </summary>
    Public WithEvents cboTipo As New ComboBox With {.Name = "cboTipo", .Dock = DockStyle.Top, .DropDownStyle = ComboBoxStyle.DropDownList}
    Public WithEvents btnAceptar As New Button With {.Text = "Aceptar", .DialogResult = DialogResult.OK}
    Public WithEvents btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}
    ''' <summary>
    ''' Maps each label to its screen for the types whose flag is "S". The combo's items are exactly
    ''' these keys, so the lookup in Aceptar always finds the selected label.
    ''' </summary>
    Private ReadOnly ofrecidos As New Dictionary(Of String, Form)

    ''' <summary>Offers the dispatch types whose flag is "S"; Aceptar opens the chosen one's screen as a tab of Formulario and sets Tag to "1".</summary>
    Public Sub New()
        Controls.Add(cboTipo)
        Controls.Add(DialogoValores.Botones(Me, btnAceptar, btnCancelar))
    End Sub

    Private Sub Cargar(sender As Object, e As EventArgs) Handles Me.Load
        ' Example: Flag_regular "S", Flag_consignacion "N" and Flag_merma "S" give two entries,
        ' REGULAR and MERMA. A flag left at Nothing is not "S" either, so that type is left out.
        For Each tipo In {("REGULAR", Flag_regular, Form_regular), ("CONSIGNACION", Flag_consignacion, Form_consignacion), ("MERMA", Flag_merma, Form_merma)}
            If tipo.Item2 = "S" Then ofrecidos(tipo.Item1) = tipo.Item3
        Next
        ' With no flag at "S" the list is empty, and so is the combo.
        cboTipo.DataSource = ofrecidos.Keys.ToList()
    End Sub

    Private Sub Aceptar(sender As Object, e As EventArgs) Handles btnAceptar.Click
        ' With nothing selected, the button's DialogResult still closes the dialog with OK, but
        ' Tag stays unset. Callers must test Tag, not DialogResult, to learn whether a screen was
        ' opened.
        If cboTipo.SelectedItem Is Nothing Then Exit Sub
        ' launchRibbon sets MdiParent, which WinForms accepts only when Formulario is an MDI
        ' container, and then shows the stored screen instance.
        Util.launchRibbon(Formulario, ofrecidos(CStr(cboTipo.SelectedItem)))
        Tag = "1"
    End Sub
End Class
Public Class TransferenciasConsignacion : Inherits Pantalla : End Class
Public Class RecepcionDespachosMerma : Inherits Pantalla : End Class
Public Class Tran_GiftCard : Inherits Pantalla
    Public Property Idmodulo As Integer
    Public Property TBTarjeta As DataTable
End Class
Public Class Tran_Cuentas_x_Cobrar : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class TransferenciasTiendas : Inherits Pantalla : End Class
Public Class AvanceMeta : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class
Public Class SeguimientoTransferencias : Inherits Pantalla : End Class
Public Class RegAsistencia : Inherits Pantalla : End Class
Public Class ProductosOC_Ventas : Inherits Pantalla : End Class
Public Class VentasVendedorRDCDetalle : Inherits Pantalla
    Public Property Idmodulo As Integer
End Class

''' <summary>
''' A dialog in its plainest form: one input per value that its caller reads back (named as the
''' property, showing the value it holds); Aceptar copies the inputs onto the properties and sets
''' Tag to "1", Cancelar leaves them.
''' </summary>
Public Class DialogoValores : Inherits Pantalla
    ''' <summary>
    ''' Holds the constructor's names in order. Each name is both a property name and the Name of
    ''' its TextBox, which is how Mostrar and Aceptar pair them.
    ''' </summary>
    Private ReadOnly campos() As String
    Public WithEvents btnAceptar As New Button With {.Text = "Aceptar", .DialogResult = DialogResult.OK}
    Public WithEvents btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}

    Protected Sub New(ParamArray nombres() As String)
        campos = nombres
        ' With two columns, each name fills one row: the label on the left and its TextBox on the
        ' right.
        Dim tabla As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2}
        For Each nombre In nombres
            tabla.Controls.Add(New Label With {.Text = nombre, .AutoSize = True})
            tabla.Controls.Add(New TextBox With {.Name = nombre, .Width = 200})
        Next
        ' The Fill table is added before the bottom row, so docking gives the row its 40 pixels
        ' first and the table the rest.
        Controls.Add(tabla)
        Controls.Add(Botones(Me, btnAceptar, btnCancelar))
    End Sub

    ''' <summary>The bottom row of Aceptar and Cancelar of a dialog.</summary>
    Friend Shared Function Botones(dialogo As Form, aceptar As Button, cancelar As Button) As FlowLayoutPanel
        dialogo.AcceptButton = aceptar
        dialogo.CancelButton = cancelar
        Dim fila As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
        ' With RightToLeft flow, Cancelar, added first, sits at the right edge and Aceptar to its
        ' left.
        fila.Controls.AddRange({cancelar, aceptar})
        Return fila
    End Function

    Private Sub Mostrar(sender As Object, e As EventArgs) Handles Me.Load
        For Each nombre In campos
            ' Find searches nested controls, so it reaches the TextBox inside the table; only the
            ' TextBox carries the name. A name with no matching property makes GetProperty return
            ' Nothing, and this line then throws.
            Controls.Find(nombre, True)(0).Text = CStr(Me.GetType().GetProperty(nombre).GetValue(Me))
        Next
    End Sub

    Private Sub Aceptar(sender As Object, e As EventArgs) Handles btnAceptar.Click
        For Each nombre In campos
            Dim propiedad = Me.GetType().GetProperty(nombre)
            ' ChangeType turns the text into the property's type, for example "125" into 125 for
            ' an Integer, and leaves text as is for a String. A failed conversion leaves the
            ' earlier properties already written and Tag unset.
            propiedad.SetValue(Me, Convert.ChangeType(Controls.Find(nombre, True)(0).Text, propiedad.PropertyType))
        Next
        Tag = "1"
    End Sub
End Class

''' <summary>
''' The chooser of the branch's cash register: Aceptar loads the chosen register into the session's
''' settings (as the sales windows do when the branch has only one) and sets Tag to "1".
''' </summary>
Partial Public Class Man_Caja_Registradora_CB
    Public WithEvents cboCaja As New ComboBox With {.Name = "cboCaja", .Dock = DockStyle.Top, .DropDownStyle = ComboBoxStyle.DropDownList, .DisplayMember = "cuenta_banco"}
    Public WithEvents btnAceptar As New Button With {.Text = "Aceptar", .DialogResult = DialogResult.OK}
    Public WithEvents btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Controls.Add(cboCaja)
        Controls.Add(DialogoValores.Botones(Me, btnAceptar, btnCancelar))
    End Sub

    Private Sub Cargar(sender As Object, e As EventArgs) Handles Me.Load
        ' Lists the registers of the branch named by the idsucursal setting. The cast in Aceptar
        ' needs the bound items to be DataRowView, which a DataTable or DataView source gives.
        cboCaja.DataSource = SoluPos.BusinessLogic.CuentaBanco_BL.Lista_Cajas(CInt(Configuration.ConfigurationManager.AppSettings("idsucursal")))
    End Sub

    Private Sub Aceptar(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If cboCaja.SelectedItem Is Nothing Then Exit Sub
        Dim caja = CType(cboCaja.SelectedItem, DataRowView).Row
        ' Set relies on startup having made AppSettings writable, since the collection is
        ' otherwise read-only.
        Dim ajustes = Configuration.ConfigurationManager.AppSettings
        For Each clave In {"codigo_banco", "cuenta_banco", "serie_documento", "observacion_documentos"}
            ajustes.Set(clave, caja(clave).ToString())
        Next
        ' The column is serie_impresora, but its value is stored under the key
        ' serie_impresora_pos.
        ajustes.Set("serie_impresora_pos", caja("serie_impresora").ToString())
        ' An empty or null port keeps whatever puerto_impresion_pos already held, because
        ' DBNull.ToString gives an empty string.
        If caja("puerto_impresion").ToString() <> "" Then ajustes.Set("puerto_impresion_pos", caja("puerto_impresion").ToString())
        ' Stored as Boolean text: a column value of "S" gives "True", and anything else, null
        ' included, gives "False".
        ajustes.Set("flag_touch_panel", (caja("flag_touch_panel").ToString() = "S").ToString())
        Tag = "1"
    End Sub
End Class
