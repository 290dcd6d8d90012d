Imports System.Drawing
Imports System.Windows.Forms
Imports SoluPos.BusinessEntities

''' <summary>The incidents that the module windows report on an unhandled error (sys_incidencias).</summary>
Public Class Incidencia_BL

    ''' <summary>A screenshot of the whole screen, as PNG bytes.</summary>
    Public Shared Function capturarPantalla() As Byte()
        Dim area = SystemInformation.VirtualScreen
        Using imagen As New Bitmap(area.Width, area.Height), lienzo = Graphics.FromImage(imagen), flujo As New IO.MemoryStream
            lienzo.CopyFromScreen(area.Location, Point.Empty, area.Size)
            imagen.Save(flujo, Imaging.ImageFormat.Png)
            Return flujo.ToArray()
        End Using
    End Function

    ''' <summary>Stores the incident with the current date.</summary>
    Public Shared Sub nuevo(incidencia As Incidencias_BE)
        With incidencia
            Ejecutar("INSERT INTO sys_incidencias (idmodulo, codigo_usuario, ip, maquina, message, inner_exception, target_site, stack_trace, telefono_usuario, data, email, imagen) " &
                     "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11)",
                     CInt(.Idmodulo), .codigo_usuario, .IP, .maquina, .message, .inner_exception, .target_site, .stack_trace, .Telefono_usuario, .Data, .Email, .imagen)
        End With
    End Sub

End Class
