''' <summary>
''' Fills a typed dataset with three rows, looks one up by its five-part key and prints it, then
''' writes the dataset's contents as XML to the console.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New REP_VTAS_CTESDataSet()
        Dim libro As New Guid("6f1c2a3b-4d5e-4f60-8a9b-0c1d2e3f4a5b")
        ds.REP_VTAS_CTES.AddREP_VTAS_CTESRow(1, 1001D, "L", "Libros", "Novela", libro, "Rayuela", 17D, 120, 80)
        ds.REP_VTAS_CTES.AddREP_VTAS_CTESRow(1, 1002D, "L", "Libros", "Cuento", libro, "Ficciones", 17D, 45, 30)
        ds.REP_VTAS_CTES.AddREP_VTAS_CTESRow(2, 1001D, "R", "Revistas", "Mensual", libro, "Sur", 9D, 12, 5)

        ' The key values match only the second row, so this prints branch 1, customer 1002,
        ' Ficciones (Cuento), vp 45, vc 30.
        Dim row = ds.REP_VTAS_CTES.FindByClienteSucCliente_IdCodTipoLibro_IdAutor_Id(1, 1002D, "L", libro, 17D)
        Console.WriteLine("Found: branch {0}, customer {1}, {2} ({3}), vp {4}, vc {5}",
                          row.ClienteSuc, row.Cliente_Id, row.Titulo, row.Desc2, row.vp, row.vc)

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
