''' <summary>
''' Builds a one-table dataset with three rows keyed by the pair CodSuc and Fecha. It finds one row
''' by that pair and removes it, then prints the two remaining rows and the whole dataset as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New s00SucCnExpDataSet()
        Dim table = ds.s00SucCnExp
        table.Adds00SucCnExpRow(1, New Date(2026, 3, 5))
        table.Adds00SucCnExpRow(1, New Date(2026, 3, 6))
        table.Adds00SucCnExpRow(2, New Date(2026, 3, 5))

        Dim found = table.FindByCodSucFecha(1, New Date(2026, 3, 6))
        Console.WriteLine("Found: CodSuc " & found.CodSuc & ", Fecha " & found.Fecha.ToString("yyyy-MM-dd"))
        table.Removes00SucCnExpRow(found)

        For Each row As s00SucCnExpDataSet.s00SucCnExpRow In table
            Console.WriteLine("Row: CodSuc " & row.CodSuc & ", Fecha " & row.Fecha.ToString("yyyy-MM-dd"))
        Next
        Console.WriteLine(ds.GetXml())
    End Sub
End Module
