''' <summary>
''' Fills a typed budget data set through both row-adding overloads, finds one row by its key,
''' clears an optional column and prints the whole set as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New PresupuestosDataSet()
        Dim budgets = ds.Presupuestos

        Dim antena = budgets.AddPresupuestosRow(Guid.NewGuid(), New Date(2026, 12, 15), "Instalación de antena", "LCN-001",
            Guid.NewGuid(), 10D, 450.75D, Guid.NewGuid(), New Date(2026, 12, 15), 1, Guid.NewGuid(),
            New Date(2026, 12, 15), Guid.NewGuid(), 1)

        ' Columns left unset on this row stay null, but Id must be assigned before the add.
        Dim cableado = budgets.NewPresupuestosRow()
        cableado.Id = Guid.NewGuid()
        cableado.Fecha = New Date(2026, 12, 16)
        cableado.Concepto = "Cableado de red"
        cableado.Total = 120D
        cableado.SucursalAltaId = 2
        budgets.AddPresupuestosRow(cableado)

        Dim found = budgets.FindById(antena.Id)
        Console.WriteLine("Found: {0}, total {1}", found.Concepto, found.Total)

        found.SetLCNNull()
        Console.WriteLine("LCN is null: {0}", found.IsLCNNull())

        Console.WriteLine(ds.GetXml())
    End Sub
End Module
