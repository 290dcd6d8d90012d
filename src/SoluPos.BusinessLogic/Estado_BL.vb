''' <summary>
''' The states that the upgrade adds to m_estados: each Estados_NN inserts state NN when it is missing.
''' </summary>
Public Class Estado_BL

    ''' <summary>
    ''' Each Estados_NN passes its own number to Estado, which decides whether to insert, so calling
    ''' these Subs in any order, or more than once, ends with the same rows.
    ''' </summary>
    Public Shared Sub Estados_27()
        Estado(27)
    End Sub
    Public Shared Sub Estados_28()
        Estado(28)
    End Sub
    Public Shared Sub Estados_29()
        Estado(29)
    End Sub
    Public Shared Sub Estados_30()
        Estado(30)
    End Sub
    Public Shared Sub Estados_31()
        Estado(31)
    End Sub
    Public Shared Sub Estados_32()
        Estado(32)
    End Sub
    Public Shared Sub Estados_33()
        Estado(33)
    End Sub
    Public Shared Sub Estados_35()
        Estado(35)
    End Sub
    Public Shared Sub Estados_36()
        Estado(36)
    End Sub
    Public Shared Sub Estados_37()
        Estado(37)
    End Sub
    Public Shared Sub Estados_38()
        Estado(38)
    End Sub
    Public Shared Sub Estados_40()
        Estado(40)
    End Sub

    ''' <summary>
    ''' Inserts idestado with the description 'ESTADO ' &amp; idestado, so 27 gives 'ESTADO 27',
    ''' only while no row has that idestado. A second call inserts nothing, and an existing row
    ''' keeps its own description.
    ''' </summary>
    Private Shared Sub Estado(idestado As Integer)
        Ejecutar("INSERT INTO m_estados (idestado, descripcion) SELECT @p0, @p1 WHERE NOT EXISTS (SELECT 1 FROM m_estados WHERE idestado = @p0)", idestado, "ESTADO " & idestado)
    End Sub

End Class
