Imports System.Data

''' <summary>The two relations in both directions, and the typed row events.</summary>
Public Class RelationTests

    <Fact>
    Public Sub LeaveFindsItsPersonnelAndBack()
        Dim ds = Filled()
        Dim leave = ds.PERIZIN(0)
        ' Filled adds Ayse first, so Ayse is -1 and Mehmet is -2.
        Dim mehmet = ds.PERSONEL.FindByPERID(-2)
        ' The leave is the parent in PERIZIN_PERSONEL, so GetPERSONELRows yields the personnel
        ' whose PERID equals its PERIZINPERID.
        Assert.Equal({"Mehmet"}, leave.GetPERSONELRows().Select(Function(p) p.PERADI))
        ' Going the other way, PERIZINRow on the personnel returns its single parent leave.
        Assert.Same(leave, mehmet.PERIZINRow)
        ' Ayse has no leave, so the parent lookup gives Nothing instead of throwing.
        Assert.Null(ds.PERSONEL.FindByPERID(-1).PERIZINRow)
    End Sub

    <Fact>
    Public Sub RelativeFindsItsPersonnelAndBack()
        Dim ds = Filled()
        Dim zeynep = ds.PERYAKINLIK(0)
        Dim mehmet = ds.PERSONEL.FindByPERID(-2)
        Assert.Equal({"Mehmet"}, zeynep.GetPERSONELRows().Select(Function(p) p.PERADI))
        Assert.Same(zeynep, mehmet.PERYAKINLIKRow)
        ' The same holds for relatives: Ayse has none, so PERYAKINLIKRow is Nothing.
        Assert.Null(ds.PERSONEL.FindByPERID(-1).PERYAKINLIKRow)
    End Sub

    <Fact>
    Public Sub PersonnelWithTwoLeavesOrRelativesHasMultipleParents()
        Dim ds = Filled()
        ' A second leave and a second relative for -2 give Mehmet two parent rows in each
        ' relation.
        AddLeave(ds, -2)
        AddRelative(ds, -2, "Can")
        Dim mehmet = ds.PERSONEL.FindByPERID(-2)
        ' Each leave still finds exactly Mehmet as its one child.
        Assert.All({ds.PERIZIN(0), ds.PERIZIN(1)}, Sub(leave) Assert.Same(mehmet, leave.GetPERSONELRows().Single()))
        ' With two parents, the single-parent accessors throw DataException rather than pick one.
        Assert.Throws(Of DataException)(Function() mehmet.PERIZINRow)
        Assert.Throws(Of DataException)(Function() mehmet.PERYAKINLIKRow)
    End Sub

    <Fact>
    Public Sub EachTableRaisesItsTypedRowEvents()
        Dim ds As New PerModel()
        Dim log As New List(Of String)
        ' Every table raises its own typed Changing, Changed, Deleting and Deleted events, with
        ' the typed row in e.Row.
        AddHandler ds.PERSONEL.PERSONELRowChanging, Sub(s, e) log.Add($"PERSONEL Changing {e.Action} {e.Row.PERADI}")
        AddHandler ds.PERSONEL.PERSONELRowChanged, Sub(s, e) log.Add($"PERSONEL Changed {e.Action} {e.Row.PERADI}")
        AddHandler ds.PERSONEL.PERSONELRowDeleting, Sub(s, e) log.Add($"PERSONEL Deleting {e.Action} {e.Row.PERADI}")
        ' Deleted handlers log only the action, because the row is already deleted when they run
        ' and its current values can't be read.
        AddHandler ds.PERSONEL.PERSONELRowDeleted, Sub(s, e) log.Add($"PERSONEL Deleted {e.Action}")
        AddHandler ds.PERIZIN.PERIZINRowChanging, Sub(s, e) log.Add($"PERIZIN Changing {e.Action} {e.Row.PERIZINPERID}")
        AddHandler ds.PERIZIN.PERIZINRowChanged, Sub(s, e) log.Add($"PERIZIN Changed {e.Action} {e.Row.PERIZINPERID}")
        AddHandler ds.PERIZIN.PERIZINRowDeleting, Sub(s, e) log.Add($"PERIZIN Deleting {e.Action} {e.Row.PERIZINPERID}")
        AddHandler ds.PERIZIN.PERIZINRowDeleted, Sub(s, e) log.Add($"PERIZIN Deleted {e.Action}")
        AddHandler ds.PERYAKINLIK.PERYAKINLIKRowChanging, Sub(s, e) log.Add($"PERYAKINLIK Changing {e.Action} {e.Row.PERYAKADI}")
        AddHandler ds.PERYAKINLIK.PERYAKINLIKRowChanged, Sub(s, e) log.Add($"PERYAKINLIK Changed {e.Action} {e.Row.PERYAKADI}")
        AddHandler ds.PERYAKINLIK.PERYAKINLIKRowDeleting, Sub(s, e) log.Add($"PERYAKINLIK Deleting {e.Action} {e.Row.PERYAKADI}")
        AddHandler ds.PERYAKINLIK.PERYAKINLIKRowDeleted, Sub(s, e) log.Add($"PERYAKINLIK Deleted {e.Action}")

        Dim ayse = AddPersonel(ds, "Ayse")
        Dim leave = AddLeave(ds, -1)
        Dim zeynep = AddRelative(ds, -1, "Zeynep")
        ' AcceptChanges commits the tables in the order they sit in the data set, giving a
        ' Changing and Changed Commit pair per row.
        ds.AcceptChanges()
        ayse.Delete()
        leave.Delete()
        zeynep.Delete()

        ' Each Add and Delete raises its pair at once, in call order; Commit events follow table
        ' order: PERSONEL, then PERIZIN, then PERYAKINLIK.
        Assert.Equal({
            "PERSONEL Changing Add Ayse", "PERSONEL Changed Add Ayse",
            "PERIZIN Changing Add -1", "PERIZIN Changed Add -1",
            "PERYAKINLIK Changing Add Zeynep", "PERYAKINLIK Changed Add Zeynep",
            "PERSONEL Changing Commit Ayse", "PERSONEL Changed Commit Ayse",
            "PERIZIN Changing Commit -1", "PERIZIN Changed Commit -1",
            "PERYAKINLIK Changing Commit Zeynep", "PERYAKINLIK Changed Commit Zeynep",
            "PERSONEL Deleting Delete Ayse", "PERSONEL Deleted Delete",
            "PERIZIN Deleting Delete -1", "PERIZIN Deleted Delete",
            "PERYAKINLIK Deleting Delete Zeynep", "PERYAKINLIK Deleted Delete"}, log)
    End Sub

End Class
