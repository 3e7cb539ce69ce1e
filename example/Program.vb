''' <summary>
''' Adds one row per command-line name to a typed data set, reads each row back by the key it was
''' given, prints key and name, and then writes the whole set as XML to standard output. With no
''' arguments it prints usage and returns 1.
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("Usage: dotnet run --project example -- Nombre [Nombre ...]")
            Return 1
        End If
        Dim ds As New TiposMovimientosCajasDataSet
        Dim ids As New List(Of Integer)
        For Each nombre In args
            Dim fila = ds.TiposMovimientosCajas.NewTiposMovimientosCajasRow()
            fila.Nombre = nombre
            ds.TiposMovimientosCajas.AddTiposMovimientosCajasRow(fila)
            ' The key is read only after the row is added, because that is when the table assigns
            ' it.
            ids.Add(fila.Id)
        Next
        For Each id In ids
            Dim fila = ds.TiposMovimientosCajas.FindById(id)
            Console.WriteLine(fila.Id & " " & fila.Nombre)
        Next
        ds.WriteXml(Console.Out)
        Console.WriteLine()
        Return 0
    End Function
End Module
