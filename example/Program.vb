Imports telmevik.Data

''' <summary>
''' Builds a typed dataset in memory and adds two rows: one with every column given in order, and
''' one with only Id, Piso and Path set on a new row. It then looks up Id 1 by key and prints that
''' row, followed by the whole dataset as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New TitulosUbicacionDataSet()
        Dim table = ds.TitulosUbicacion
        table.AddTitulosUbicacionRow(1, 2, 10, 20, 30, 40, "Deposito/Estante A", New Date(2026, 1, 5), 3, Guid.NewGuid(), New Date(2026, 2, 1), 3, Guid.NewGuid())
        Dim row = table.NewTitulosUbicacionRow()
        row.Id = 2
        row.Piso = 1
        row.Path = "Archivo/Caja 7"
        table.AddTitulosUbicacionRow(row)

        Dim found = table.FindById(1)
        Console.WriteLine("Id {0}: piso {1}, {2}", found.Id, found.Piso, found.Path)
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
