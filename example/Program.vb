' Saves two settings rows to the XML file named by the first argument, reads them back and prints them.
Module Program

    Sub Main(args As String())
        Dim settings As New AplicacionDataSet
        settings.Aplicacion.AddAplicacionRow(1, 202612, 0, "smtp.local", "info@empresa.test", "1.2.0", 1)
        settings.Aplicacion.AddAplicacionRow(2, 202611, 1, "smtp.sucursal.local", "sucursal@empresa.test", "1.2.0", 2)
        settings.WriteXml(args(0))

        Dim read As New AplicacionDataSet
        read.ReadXml(args(0))
        For Each row As AplicacionDataSet.AplicacionRow In read.Aplicacion
            Console.WriteLine($"Id {row.Id}: period {row.AuditoriaPeriodo}, closed {row.AuditoriaCerrado}, mail server {row.ServidorCorreo}, " &
                              $"email {row.EmailEmpresa}, version {row.Version}, branch {row.SucursalEjecucion_Id}")
        Next
    End Sub

End Module
