''' <summary>
''' Builds an in-memory PresupuestosDetalleDataSet and adds two lines that share one PresupuestoId
''' and operator. It reads the first line back through FindById and prints its fields, then nulls
''' its Precio. It then removes the second line and writes the remaining table as XML to the
''' console. FindById only finds the line because AddPresupuestosDetalleRow has already stored it,
''' and the count printed after removal is 1.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New PresupuestosDetalleDataSet()
        Dim presupuestoId As Guid = Guid.NewGuid()
        Dim operadorId As Guid = Guid.NewGuid()
        Dim ahora As Date = Date.Now
        Dim primera As PresupuestosDetalleDataSet.PresupuestosDetalleRow = ds.PresupuestosDetalle.AddPresupuestosDetalleRow(Guid.NewGuid(), presupuestoId, Guid.NewGuid(), 2, 15.5D, ahora, 1, operadorId, ahora, operadorId, 1)
        Dim segunda As PresupuestosDetalleDataSet.PresupuestosDetalleRow = ds.PresupuestosDetalle.AddPresupuestosDetalleRow(Guid.NewGuid(), presupuestoId, Guid.NewGuid(), 1, 99D, ahora, 1, operadorId, ahora, operadorId, 1)

        Dim linea As PresupuestosDetalleDataSet.PresupuestosDetalleRow = ds.PresupuestosDetalle.FindById(primera.Id)
        Console.WriteLine("Id: " & linea.Id.ToString())
        Console.WriteLine("PresupuestoId: " & linea.PresupuestoId.ToString())
        Console.WriteLine("TituloId: " & linea.TituloId.ToString())
        Console.WriteLine("Cantidad: " & linea.Cantidad)
        Console.WriteLine("Precio: " & linea.Precio)
        Console.WriteLine("FechaAlta: " & linea.FechaAlta)

        linea.SetPrecioNull()
        Console.WriteLine("IsPrecioNull: " & linea.IsPrecioNull())

        ds.PresupuestosDetalle.RemovePresupuestosDetalleRow(segunda)
        Console.WriteLine("Lines: " & ds.PresupuestosDetalle.Count)

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
