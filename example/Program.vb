''' <summary>
''' Fills a PerModel with two personnel, ties a leave and a relative to the second through its
''' PERID, prints each one's owner via the typed relation lookups and writes the data set as XML.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New PerModel()
        For Each name In {"Ayse", "Mehmet"}
            Dim person = ds.PERSONEL.NewPERSONELRow()
            person.PERADI = name
            person.PERSOYAD = "Yilmaz"
            ds.PERSONEL.AddPERSONELRow(person)
        Next
        ' Index 1 is the second row added, Mehmet.
        Dim mehmet = ds.PERSONEL(1)

        Dim leave = ds.PERIZIN.NewPERIZINRow()
        leave.PERIZINPERID = mehmet.PERID
        leave.PERIZINBASTAR = New Date(2026, 3, 2)
        leave.PERIZINBASSAAT = New TimeSpan(8, 30, 0)
        ds.PERIZIN.AddPERIZINRow(leave)

        Dim relative = ds.PERYAKINLIK.NewPERYAKINLIKRow()
        relative.PERYAKPERID = mehmet.PERID
        relative.PERYAKADI = "Zeynep"
        ds.PERYAKINLIK.AddPERYAKINLIKRow(relative)

        ' The leave is the parent side of its relation, so personnel come back as its child rows.
        For Each person In leave.GetPERSONELRows()
            Console.WriteLine($"Leave {leave.PERIZINID} belongs to {person.PERADI} {person.PERSOYAD}")
        Next
        For Each person In relative.GetPERSONELRows()
            Console.WriteLine($"Relative {relative.PERYAKADI} belongs to {person.PERADI} {person.PERSOYAD}")
        Next
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
