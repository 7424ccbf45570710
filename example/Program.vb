''' <summary>
''' Builds a typed data set holding three subtopic rows, then writes it as XML to the temp folder
''' and reads it back into a fresh set. Two rows go in through the value-taking add call. The third
''' is created empty, filled field by field, has its operator column set to null and is then added.
''' Printing shows a placeholder wherever the null check reports no operator, so the null property
''' is never read.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New s00LibrosSubTemasDataSet()
        ds.s00LibrosSubTemas.Adds00LibrosSubTemasRow(1, 10, "Álgebra lineal", #1/12/2026#, 1, "ana")
        ds.s00LibrosSubTemas.Adds00LibrosSubTemasRow(2, 10, "Ecuaciones", #2/3/2026#, 1, "luis")
        Dim row = ds.s00LibrosSubTemas.News00LibrosSubTemasRow()
        row.CodSub = 3
        row.nTema = 20
        row.cDescrip = "Geometría plana"
        row.FeGr = #3/20/2026#
        row.SucGr = 2
        row.SetOpeGrNull()
        ds.s00LibrosSubTemas.Adds00LibrosSubTemasRow(row)

        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "s00LibrosSubTemas.xml")
        ds.WriteXml(path)
        Console.WriteLine("Saved {0} rows to {1}", ds.s00LibrosSubTemas.Count, path)

        Dim back As New s00LibrosSubTemasDataSet()
        back.ReadXml(path)
        For Each subTema As s00LibrosSubTemasDataSet.s00LibrosSubTemasRow In back.s00LibrosSubTemas
            Console.WriteLine("{0,3} | tema {1,3} | {2,-16} | {3:yyyy-MM-dd} | suc {4} | {5}",
                              subTema.CodSub, subTema.nTema, subTema.cDescrip, subTema.FeGr, subTema.SucGr,
                              If(subTema.IsOpeGrNull(), "(sin operador)", subTema.OpeGr))
        Next
    End Sub
End Module
