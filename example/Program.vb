Imports telmevik.Data

''' <summary>
''' Adds two students to a typed AlumnosDataSet, one with every column and one with only the
''' required columns, then finds the second by Id and prints the set as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New AlumnosDataSet()
        ds.Alumnos.AddAlumnosRow(Guid.NewGuid(), "20-11111111-1", 1, "Ana Pérez", "Calle 1", "111", "Colegio Norte",
                                 Date.Today, Guid.NewGuid(), 1, Date.Today, Guid.NewGuid(), 1)

        ' The second student leaves the optional AlumnoColegio empty.
        Dim row = ds.Alumnos.NewAlumnosRow()
        ' Only the five columns that the table refuses as null are set, so the other columns stay
        ' DBNull.
        row.AlumnoCuit = "20-22222222-2"
        row.ntipoDoc = 1
        row.AlumnoNomyApe = "Juan Gómez"
        row.AlumnoDomicilo = "Calle 2"
        row.AlumnoTelefono = "222"
        ds.Alumnos.AddAlumnosRow(row)

        ' row.Id is read only after AddAlumnosRow, because the table assigns the Id when the row
        ' is added.
        Dim found = ds.Alumnos.FindById(row.Id)
        Console.WriteLine($"Found {found.Id}: {found.AlumnoNomyApe} ({found.AlumnoCuit})")
        Console.WriteLine(ds.GetXml())
    End Sub
End Module
