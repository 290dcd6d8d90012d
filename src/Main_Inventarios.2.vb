' Gives the Main_Inventarios ribbon form a handler with the unhandled-exception event signature,
' whose empty body does nothing.
Imports SoluPos.BusinessLogic.Sincronizadores.Pos

Partial Public Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub MyHandler(ByVal sender As Object, ByVal args As System.UnhandledExceptionEventArgs)
    End Sub
End Class
