''' <summary>Builds the data a caller would put into a PerModel: personnel, a leave and a relative.</summary>
Friend Module Sample

    Friend ReadOnly Day As New Date(2026, 3, 2)

    ''' <summary>Adds personnel through the typed AddPERSONELRow with all its values.</summary>
    Friend Function AddPersonel(ds As PerModel, name As String) As PerModel.PERSONELRow
        Return ds.PERSONEL.AddPERSONELRow(name, "Yilmaz", "12345678901", "A01", "Fatma", "Ali", New Date(1990, 5, 17), "Ankara",
            "Evli", "A Rh+", "Kadin", False, True, "Ziraat", "Kizilay", "123456", "TR000000000000000000000001", "0001", "4A",
            "05550000000", "a@example.com", "Ataturk Bulvari 1", "Ankara", "Cankaya", 3, "Yok", "Lisans", Day, 1, 2, 3, 4,
            "Muhendis", Day.AddYears(5), 0, 1250.5D, False, False, "", "Tam", 42000D, "E1", "B", Day, "k1", "k2", "k3", "k4",
            "k5", 7, False, Day, "Demir")
    End Function

    ''' <summary>Adds a leave of the given personnel through the typed AddPERIZINRow.</summary>
    Friend Function AddLeave(ds As PerModel, perid As Integer) As PerModel.PERIZINRow
        Return ds.PERIZIN.AddPERIZINRow(perid, Day, 1, Day.AddDays(1), New TimeSpan(8, 30, 0), Day.AddDays(3),
            New TimeSpan(17, 45, 0), "3 gun", "05551112233", "05554445566", "Izmir")
    End Function

    ''' <summary>Adds a relative of the given personnel through the typed AddPERYAKINLIKRow.</summary>
    Friend Function AddRelative(ds As PerModel, perid As Integer, name As String) As PerModel.PERYAKINLIKRow
        Return ds.PERYAKINLIK.AddPERYAKINLIKRow(perid, name, "Yilmaz", "98765432109", "z@example.com", "05557778899",
            "Lise", "Esi", "", False, True, "Kadin", "0 Rh-", New Date(1992, 1, 9), True)
    End Function

    ''' <summary>Ayse (PERID -1) and Mehmet (PERID -2), a leave and a relative Zeynep of Mehmet.</summary>
    Friend Function Filled() As PerModel
        Dim ds As New PerModel()
        AddPersonel(ds, "Ayse")
        Dim mehmet = AddPersonel(ds, "Mehmet")
        AddLeave(ds, mehmet.PERID)
        AddRelative(ds, mehmet.PERID, "Zeynep")
        Return ds
    End Function

End Module
