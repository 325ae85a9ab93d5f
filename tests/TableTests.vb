Imports System.Data

''' <summary>A new PerModel, and the personnel, leave and relative tables as a caller fills and reads them.</summary>
Public Class TableTests

    <Fact>
    Public Sub NewDataSetHasItsTablesAndRelations()
        Dim ds As New PerModel()
        Assert.Equal("PerModel", ds.DataSetName)
        ' The typed properties are the same objects as the tables looked up by name.
        Assert.Same(ds.Tables("PERSONEL"), ds.PERSONEL)
        Assert.Same(ds.Tables("PERIZIN"), ds.PERIZIN)
        Assert.Same(ds.Tables("PERYAKINLIK"), ds.PERYAKINLIK)
        ' Column counts of PERSONEL, PERIZIN and PERYAKINLIK, in that order.
        Assert.Equal({54, 12, 16}, {ds.PERSONEL.Columns.Count, ds.PERIZIN.Columns.Count, ds.PERYAKINLIK.Columns.Count})
        Assert.Equal(2, ds.Relations.Count)
        Dim leave = ds.Relations("PERIZIN_PERSONEL")
        ' In PERIZIN_PERSONEL the leave's PERIZINPERID is the parent column and the personnel
        ' PERID is the child.
        Assert.Same(ds.PERIZIN.PERIZINPERIDColumn, leave.ParentColumns.Single())
        Assert.Same(ds.PERSONEL.PERIDColumn, leave.ChildColumns.Single())
        Dim relative = ds.Relations("PERYAKINLIK_PERSONEL")
        ' PERYAKINLIK_PERSONEL has the same shape, with the relative as parent and the personnel
        ' as child.
        Assert.Same(ds.PERYAKINLIK.PERYAKPERIDColumn, relative.ParentColumns.Single())
        Assert.Same(ds.PERSONEL.PERIDColumn, relative.ChildColumns.Single())
    End Sub

    <Fact>
    Public Sub PersonnelAreAddedFoundAndRemoved()
        Dim ds As New PerModel()
        ' AddPersonel fills every column through the long overload, while the second row is built
        ' by hand and sets only four.
        Dim ayse = AddPersonel(ds, "Ayse")
        Dim row = ds.PERSONEL.NewPERSONELRow()
        row.PERADI = "Mehmet"
        row.PERNETMAAS = 38000.75D
        row.PERISEGIRTAR = Day
        row.PERSABIKALI = True
        ds.PERSONEL.AddPERSONELRow(row)

        Assert.Equal(2, ds.PERSONEL.Count)
        ' Keys are assigned automatically, counting down from -1 in the order rows are added.
        Assert.Equal({-1, -2}, {ayse.PERID, row.PERID})
        ' Indexing the table by position returns the typed row.
        Assert.Same(row, ds.PERSONEL(1))
        Dim found = ds.PERSONEL.FindByPERID(-1)
        Assert.Equal("Ayse", found.PERADI)
        Assert.Equal("Demir", found.PERANNEKIZSOYAD)
        Assert.Equal(New Date(1990, 5, 17), found.PERDOGTAR)
        Assert.Equal(1250.5D, found.PERDIGERMAAS)
        Assert.Equal(7, found.PERSERVISGUZERGAH2)
        Assert.True(found.PERTCVATANDASI)
        Assert.Equal(38000.75D, ds.PERSONEL.FindByPERID(-2).PERNETMAAS)
        ' A column that is never set stays null, as PERSOYAD shows.
        Assert.True(row.IsPERSOYADNull())

        ' Removing takes the row out entirely, so Count drops and the key no longer finds it.
        ds.PERSONEL.RemovePERSONELRow(ayse)
        Assert.Equal(1, ds.PERSONEL.Count)
        Assert.Null(ds.PERSONEL.FindByPERID(-1))
    End Sub

    <Fact>
    Public Sub LeavesAreAddedFoundAndRemoved()
        Dim ds As New PerModel()
        ' No personnel exist, yet the leave is accepted.
        Dim first = AddLeave(ds, -2)
        Dim second = ds.PERIZIN.NewPERIZINRow()
        second.PERIZINPERID = -1
        second.PERIZINBASSAAT = New TimeSpan(9, 0, 0)
        ds.PERIZIN.AddPERIZINRow(second)

        Assert.Equal(2, ds.PERIZIN.Count)
        ' Leave ids count down from -1 on their own, independent of the PERIZINPERID values given.
        Assert.Equal({-1, -2}, {first.PERIZINID, second.PERIZINID})
        Dim found = ds.PERIZIN.FindByPERIZINID(-1)
        Assert.Same(first, found)
        Assert.Equal(-2, found.PERIZINPERID)
        Assert.Equal(New TimeSpan(8, 30, 0), found.PERIZINBASSAAT)
        Assert.Equal(New TimeSpan(17, 45, 0), found.PERIZINBITSAAT)
        Assert.Equal(Day.AddDays(3), found.PERIZINBITTAR)
        Assert.Equal("Izmir", found.PERIZINADRES)
        Assert.Equal(New TimeSpan(9, 0, 0), ds.PERIZIN(1).PERIZINBASSAAT)
        ' An unset TimeSpan column reads as null, and its typed getter throws
        ' StrongTypingException, so check the IsNull method first.
        Assert.True(second.IsPERIZINBITSAATNull())
        Assert.Throws(Of StrongTypingException)(Function() second.PERIZINBITSAAT)

        ds.PERIZIN.RemovePERIZINRow(first)
        Assert.Null(ds.PERIZIN.FindByPERIZINID(-1))
        Assert.Equal(1, ds.PERIZIN.Count)
    End Sub

    <Fact>
    Public Sub RelativesAreAddedFoundAndRemoved()
        Dim ds As New PerModel()
        Dim zeynep = AddRelative(ds, -2, "Zeynep")
        Dim can = ds.PERYAKINLIK.NewPERYAKINLIKRow()
        can.PERYAKPERID = -2
        can.PERYAKADI = "Can"
        can.PERYAKYAKINLIGI = "Oglu"
        ds.PERYAKINLIK.AddPERYAKINLIKRow(can)

        Assert.Equal(2, ds.PERYAKINLIK.Count)
        Assert.Equal({-1, -2}, {zeynep.PERYAKID, can.PERYAKID})
        Dim found = ds.PERYAKINLIK.FindByPERYAKID(-1)
        Assert.Equal("Zeynep", found.PERYAKADI)
        Assert.Equal(-2, found.PERYAKPERID)
        Assert.Equal(New Date(1992, 1, 9), found.PERYAKDOGTAR)
        Assert.True(found.PERYAKGELDURUM)
        Assert.True(found.AGI)
        Assert.Equal("Oglu", ds.PERYAKINLIK(1).PERYAKYAKINLIGI)
        ' Booleans behave the same way: AGI left unset is null and its getter throws.
        Assert.True(can.IsAGINull())
        Assert.Throws(Of StrongTypingException)(Function() can.AGI)

        ds.PERYAKINLIK.RemovePERYAKINLIKRow(zeynep)
        Assert.Null(ds.PERYAKINLIK.FindByPERYAKID(-1))
        Assert.Equal(1, ds.PERYAKINLIK.Count)
    End Sub

    <Fact>
    Public Sub NullColumnsThrowOnReadAndAgreeWithIsNull()
        Dim ds As New PerModel()
        Dim row = AddPersonel(ds, "Ayse")
        Assert.False(row.IsPERADINull())
        ' SetPERADINull stores DBNull even though the row was filled.
        row.SetPERADINull()
        Assert.True(row.IsPERADINull())
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.PERADI)
        ' The message names both the column and its table.
        Assert.Contains("'PERADI' in table 'PERSONEL'", e.Message)
        row.SetPERNETMAASNull()
        Assert.Throws(Of StrongTypingException)(Function() row.PERNETMAAS)
        ' Assigning a value clears the null state again.
        row.PERADI = "Ayse"
        Assert.False(row.IsPERADINull())
    End Sub

    <Fact>
    Public Sub IdsNumberThemselvesAndStayUnique()
        Dim ds As New PerModel()
        Dim ayse = AddPersonel(ds, "Ayse")
        Dim mehmet = AddPersonel(ds, "Mehmet")
        Assert.Equal({-1, -2}, {ayse.PERID, mehmet.PERID})
        ' PERID is read-only once the row exists.
        Assert.Throws(Of ReadOnlyException)(Sub() mehmet.PERID = -1)
        Dim copy = ds.PERSONEL.NewPERSONELRow()
        ' Copying the whole ItemArray copies PERID -1 too, so the unique key rejects the add.
        copy.ItemArray = ayse.ItemArray
        Assert.Throws(Of ConstraintException)(Sub() ds.PERSONEL.AddPERSONELRow(copy))
        ' The rejected row stays out of the table, so no -3 is found.
        Assert.Null(ds.PERSONEL.FindByPERID(-3))
        ' Keys are per table, and nothing was added to leaves or relatives, so -1 is missing
        ' there.
        Assert.Null(ds.PERIZIN.FindByPERIZINID(-1))
        Assert.Null(ds.PERYAKINLIK.FindByPERYAKID(-1))
    End Sub

    <Fact>
    Public Sub ValuesLongerThanTheColumnAreRefused()
        Dim ds As New PerModel()
        Dim row = AddPersonel(ds, "Ayse")
        ' "AB Rh+" (6 characters) fits PERKANGRUBU, while the 8-character value is refused with
        ' ArgumentException.
        row.PERKANGRUBU = "AB Rh+"
        Assert.Throws(Of ArgumentException)(Sub() row.PERKANGRUBU = "AB Rh+ x")
        ' A refused assignment leaves the earlier value in place.
        Assert.Equal("AB Rh+", row.PERKANGRUBU)
        Dim leave = AddLeave(ds, -1)
        ' The leave address takes no 201-character value.
        Assert.Throws(Of ArgumentException)(Sub() leave.PERIZINADRES = New String("x"c, 201))
        Dim relative = AddRelative(ds, -1, "Zeynep")
        ' The five-character "Kadin" fits the relative's gender column, while the six-character
        ' "Erkek!" does not.
        Assert.Throws(Of ArgumentException)(Sub() relative.PERYAKCINSIYET = "Erkek!")
    End Sub

End Class
