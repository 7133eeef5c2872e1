''' <summary>
''' Builds a TransferenciasDataSet and adds two rows: one through the AddTransferenciasRow overload
''' that takes every column, one through NewTransferenciasRow with only some columns set. It then
''' finds the second row by its Id and prints it, using IsObsNull because Obs was never set. Finally
''' it prints the row count and writes the data set to the console as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New TransferenciasDataSet()
        Dim tabla = ds.Transferencias
        tabla.AddTransferenciasRow(Guid.NewGuid(), 1, 1001, "L-1001", CByte(2), New Date(2026, 12, 1), "Reposicion", "Dos cajas", New Date(2026, 12, 31), New Date(2026, 12, 2), Date.Now, 1, Guid.NewGuid(), Date.Now, 1, Guid.NewGuid())

        Dim fila = tabla.NewTransferenciasRow()
        fila.Id = Guid.NewGuid()
        fila.SucursalId = 3
        fila.Numero = 1002
        fila.CodSucDest = 1
        fila.Fecha = New Date(2026, 12, 3)
        fila.Concepto = "Devolucion"
        tabla.AddTransferenciasRow(fila)

        Dim hallada = tabla.FindById(fila.Id)
        Console.WriteLine($"Transferencia {hallada.Numero}: sucursal {hallada.SucursalId} a {hallada.CodSucDest}, {hallada.Fecha:yyyy-MM-dd}, {hallada.Concepto}, obs: {If(hallada.IsObsNull(), "(ninguna)", hallada.Obs)}")
        Console.WriteLine($"{tabla.Count} transferencias")
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
