Imports System.IO
Imports DevExpress.XtraEditors
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports SolnoBex.Data
Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.HelperClasses

Public Class DataTests

    ''' <summary>A software with the given number of banners, saved with them.</summary>
    Private Shared Function SaveSoftware(ByVal name As String, ByVal banners As Integer) As SoftwareEntity
        ' Each banner gets a numbered URL and image bytes ending in its number. All of them are
        ' saved with the software in one SaveEntity call.
        Dim software As New SoftwareEntity()
        software.Softwarename = name
        For i As Integer = 1 To banners
            Dim banner As New BannerEntity()
            banner.Bannerurl = "http://banner" & i
            banner.Bannerimage = New Byte() {1, 2, CByte(i)}
            software.Banner.Add(banner)
        Next
        Assert.True(Database.SaveEntity(software))
        Return software
    End Function

    ''' <summary>
    ''' Counts every row of type T in the database that DataPath currently names.
    ''' </summary>
    Private Shared Function CountRows(Of T As {EntityBase2, IEntity2})() As Integer
        Dim rows As New EntityCollection(Of T)()
        Database.GetCollection(rows)
        Return rows.Count
    End Function

    <Fact>
    Public Sub CreateDatabase_MakesTheSchemaAndReplacesAnExistingFile()
        TestDatabase.Create()
        SaveSoftware("First", 1)
        Assert.True(Database.SaveEntity(New AppinfoEntity("Trial")))
        Assert.Equal(1, CountRows(Of SoftwarefieldEntity)() + 1)

        ' Called on a file that already holds rows, CreateDatabase must replace it with an empty
        ' schema, so every table reads back with zero rows.
        Assert.True(Database.CreateDatabase())
        Assert.Equal(0, CountRows(Of SoftwareEntity)())
        Assert.Equal(0, CountRows(Of BannerEntity)())
        Assert.Equal(0, CountRows(Of AppinfoEntity)())
    End Sub

    <Fact>
    Public Sub GetCollection_ReadsAllRowsAtMostNAFilteredSetAndPrefetched()
        TestDatabase.Create()
        Dim first As SoftwareEntity = SaveSoftware("First", 2)
        SaveSoftware("Second", 1)
        SaveSoftware("Third", 0)

        Assert.Equal(3, CountRows(Of SoftwareEntity)())
        Dim atMostTwo As New EntityCollection(Of SoftwareEntity)()
        ' A maximum of 2 caps the fetch even though three rows exist.
        Database.GetCollection(atMostTwo, 2)
        Assert.Equal(2, atMostTwo.Count)

        Dim firstBanners As New EntityCollection(Of BannerEntity)()
        ' The relation filter keeps only the banners of the first software. The ids are trimmed
        ' before comparing, so padding in the stored key does not matter.
        Database.GetCollection(firstBanners, first.GetRelationInfoBanner())
        Assert.Equal(2, firstBanners.Count)
        Assert.All(firstBanners, Sub(banner) Assert.Equal(first.Softwareid.Trim(), banner.Softwareid.Trim()))

        Dim withBanners As New EntityCollection(Of SoftwareEntity)()
        Dim prefetch As New PrefetchPath2(EntityType.SoftwareEntity)
        prefetch.Add(SoftwareEntity.PrefetchPathBanner)
        ' A Nothing filter with a prefetch path reads every software along with its banners.
        ' Ordered by name (First, Second, Third), the banner counts are 2, 1 and 0. Each banner
        ' must point back to the very software object it was loaded under.
        Database.GetCollection(withBanners, Nothing, prefetch)
        Assert.Equal(New Integer() {2, 1, 0}, withBanners.OrderBy(Function(s) s.Softwarename).Select(Function(s) s.Banner.Count).ToArray())
        Assert.All(withBanners, Sub(s) Assert.All(s.Banner, Sub(b) Assert.Same(s, b.Software)))
    End Sub

    <Fact>
    Public Sub TheFullPathOverloadsWorkOnADatabaseInAnotherFolder()
        ' Create returns the data folder, while "other" is a separate folder. Each call that
        ' passes it as the last argument must work on that folder's database and leave the
        ' DataPath database empty.
        Dim dataFolder As String = TestDatabase.Create()
        Dim other As String = Path.Combine(TestDatabase.NewFolder(), "other")
        Directory.CreateDirectory(other)
        Assert.True(Database.CreateDatabase(other))
        Dim software As New SoftwareEntity()
        software.Softwarename = "Elsewhere"
        software.Banner.Add(New BannerEntity())
        Assert.True(Database.SaveEntity(software, other))

        Assert.Equal(0, CountRows(Of SoftwareEntity)())
        Dim found As New EntityCollection(Of SoftwareEntity)()
        Database.GetCollection(found, other)
        Assert.Equal("Elsewhere", found.Single().Softwarename)
        Dim banners As New EntityCollection(Of BannerEntity)()
        Dim prefetch As New PrefetchPath2(EntityType.BannerEntity)
        prefetch.Add(BannerEntity.PrefetchPathSoftware)
        ' This overload takes a filter, a prefetch path and the folder together, so each banner
        ' comes back with its software attached.
        Database.GetCollection(banners, software.GetRelationInfoBanner(), prefetch, other)
        Assert.Equal("Elsewhere", banners.Single().Software.Softwarename)

        Dim again As New SoftwareEntity(software.Softwareid)
        Database.GetEntity(again, other)
        Assert.False(again.IsNew)
        ' The banners are deleted before the software row they belong to. Reading the folder again
        ' then finds no software.
        Assert.True(Database.DeleteCollection(banners, other))
        Assert.True(Database.DeleteEntity(again, other))
        Database.GetCollection(found, other)
        Assert.Equal(0, found.Count)
    End Sub

    <Fact>
    Public Sub GetEntity_FillsFromTheKeyWithOrWithoutPrefetchAndLeavesAMissingKeyNew()
        TestDatabase.Create()
        Dim saved As SoftwareEntity = SaveSoftware("Keyed", 2)

        Dim plain As New SoftwareEntity(saved.Softwareid)
        ' Fetching by key fills and cleans the entity but loads no banners, because no prefetch
        ' path is given.
        Database.GetEntity(plain)
        Assert.False(plain.IsNew)
        Assert.False(plain.IsDirty)
        Assert.Equal("Keyed", plain.Softwarename)
        Assert.Equal(0, plain.Banner.Count)

        Dim prefetched As New SoftwareEntity(saved.Softwareid)
        Dim prefetch As New PrefetchPath2(EntityType.SoftwareEntity)
        prefetch.Add(SoftwareEntity.PrefetchPathBanner)
        Database.GetEntity(prefetched, prefetch)
        Assert.Equal(2, prefetched.Banner.Count)

        Dim missing As New AppinfoEntity("Trial")
        ' A key with no row leaves the entity new, with Propertyvalue as the empty string.
        Database.GetEntity(missing)
        Assert.True(missing.IsNew)
        Assert.Equal("", missing.Propertyvalue)
    End Sub

    <Fact>
    Public Sub SaveEntity_InsertsUpdatesAndSavesRelatedEntitiesAndSaveCollectionSavesEach()
        TestDatabase.Create()
        Dim software As SoftwareEntity = SaveSoftware("Before", 0)
        Assert.False(software.IsNew)
        Assert.False(software.IsDirty)

        software.Softwarename = "After"
        Dim banner As New BannerEntity()
        banner.Bannerurl = "http://new"
        software.Banner.Add(banner)
        ' One save both updates the changed name and inserts the newly added banner.
        Assert.True(Database.SaveEntity(software))

        Dim again As New SoftwareEntity(software.Softwareid)
        ' Builder.GetSoftware refetches by key with the banners, so the update and the inserted
        ' banner can both be checked.
        Builder.GetSoftware(again)
        Assert.Equal("After", again.Softwarename)
        Assert.Equal("http://new", again.Banner.Single().Bannerurl)

        Dim fields As New EntityCollection(Of SoftwarefieldEntity)()
        For i As Integer = 1 To 2
            Dim field As New SoftwarefieldEntity()
            field.Text1 = "row" & i
            fields.Add(field)
        Next
        ' After a collection save, no entity is dirty. A second save after one change writes only
        ' that change, as the read-back shows.
        Assert.True(Database.SaveCollection(fields))
        Assert.All(fields, Sub(field) Assert.False(field.IsDirty))
        fields(0).Text1 = "changed"
        Assert.True(Database.SaveCollection(fields))
        Dim read As New EntityCollection(Of SoftwarefieldEntity)()
        Database.GetCollection(read)
        Assert.Equal(New String() {"changed", "row2"}, read.Select(Function(f) f.Text1).OrderBy(Function(t) t).ToArray())
    End Sub

    <Fact>
    Public Sub DeleteEntityAndDeleteCollectionRemoveTheRows()
        TestDatabase.Create()
        Dim software As SoftwareEntity = SaveSoftware("Doomed", 2)
        Dim banners As New EntityCollection(Of BannerEntity)()
        Database.GetCollection(banners)

        ' Both banners are deleted first, then the software itself.
        Assert.True(Database.DeleteCollection(banners))
        Assert.Equal(0, CountRows(Of BannerEntity)())
        Assert.True(Database.DeleteEntity(software))
        Assert.Equal(0, CountRows(Of SoftwareEntity)())
    End Sub

    <Fact>
    Public Sub CommitUnitOfWork_CommitsSavesAndDeletesTogetherOrNothing()
        TestDatabase.Create()
        Dim fields As New EntityCollection(Of SoftwarefieldEntity)()
        For i As Integer = 1 To 2
            fields.Add(New SoftwarefieldEntity())
        Next
        Database.SaveCollection(fields)
        Dim removed As New EntityCollection(Of SoftwarefieldEntity)()
        ' The tracker collects entities removed from fields. After RemoveAt(0), fields(0) is the
        ' row that was second.
        fields.RemovedEntitiesTracker = removed
        fields.RemoveAt(0)
        fields(0).Text1 = "kept"
        Dim added As New SoftwarefieldEntity()
        added.Text1 = "added"

        Dim failing As New UnitOfWork2()
        failing.AddForSave(added, Nothing, True)
        failing.AddCollectionForDelete(removed)
        ' The third item is a new entity carrying the key of an existing row. The commit reports
        ' False, and the count staying at 2 shows that the earlier insert and delete in this unit
        ' were not kept either.
        failing.AddForSave(New SoftwarefieldEntity(fields(0).Softwarefieldid), Nothing, True)
        Assert.False(Database.CommitUnitOfWork(failing))
        Assert.Equal(2, CountRows(Of SoftwarefieldEntity)())

        Dim work As New UnitOfWork2()
        ' The same insert and delete succeed when the existing row is saved through its loaded
        ' entity, leaving "added" and "kept".
        work.AddForSave(fields(0), Nothing, True)
        work.AddForSave(added, Nothing, True)
        work.AddCollectionForDelete(removed)
        Assert.True(Database.CommitUnitOfWork(work))
        Dim read As New EntityCollection(Of SoftwarefieldEntity)()
        Database.GetCollection(read)
        Assert.Equal(New String() {"added", "kept"}, read.Select(Function(f) f.Text1).OrderBy(Function(t) t).ToArray())
    End Sub

    <Fact>
    Public Sub Builder_RefetchesASoftwareWithItsBannersOrItsFieldRecords()
        TestDatabase.Create()
        Dim software As SoftwareEntity = SaveSoftware("Built", 1)
        Dim field As New SoftwarefieldEntity()
        ' The field record is linked to the software only through Softwareid.
        field.Softwareid = software.Softwareid
        field.Text1 = "of the software"
        Database.SaveEntity(field)

        Dim withBanners As New SoftwareEntity(software.Softwareid)
        ' GetSoftware loads the banners but not the field records. GetSoftwareFields below does
        ' the opposite.
        Builder.GetSoftware(withBanners)
        Assert.Equal(1, withBanners.Banner.Count)
        Assert.Equal(0, withBanners.Softwarefield.Count)

        Dim withFields As New SoftwareEntity(software.Softwareid)
        Builder.GetSoftwareFields(withFields)
        Assert.Equal("of the software", withFields.Softwarefield.Single().Text1)
        Assert.Equal(0, withFields.Banner.Count)

        ' Adding a record again to its Software's collection, which here allows that, leaves its
        ' link unchanged.
        Dim banner As BannerEntity = withBanners.Banner(0)
        ' With DoNotPerformAddIfPresent off, the same entity can be added twice. The list then
        ' holds the banner twice, while the back link and the clean state stay as they were.
        withBanners.Banner.DoNotPerformAddIfPresent = False
        withBanners.Banner.Add(banner)
        Dim record As SoftwarefieldEntity = withFields.Softwarefield(0)
        withFields.Softwarefield.DoNotPerformAddIfPresent = False
        withFields.Softwarefield.Add(record)
        Assert.Same(withBanners, banner.Software)
        Assert.Same(withFields, record.Software)
        Assert.Equal(New BannerEntity() {banner, banner}, withBanners.Banner)
        Assert.False(banner.IsDirty)
        Assert.False(record.IsDirty)
    End Sub

    <Fact>
    Public Sub Cloner_MakesAnIndependentDeepCopyWhoseEntitiesAreAllNewAndChanged()
        TestDatabase.Create()
        ' The original is built from the saved key and refetched with its banners, so it is a
        ' loaded entity rather than a new one.
        Dim original As New SoftwareEntity(SaveSoftware("Original", 2).Softwareid)
        Builder.GetSoftware(original)

        Dim clone As SoftwareEntity = CType(Cloner.CloneEntity(original), SoftwareEntity)
        Assert.NotSame(original, clone)
        Assert.Equal("Original", clone.Softwarename)
        Assert.Equal(2, clone.Banner.Count)
        ' The clone and both of its banners are new, dirty and have every field marked changed.
        ' Their banners point to the clone, not to the original.
        For Each entity As IEntity2 In New IEntity2() {clone, clone.Banner(0), clone.Banner(1)}
            Assert.True(entity.IsNew)
            Assert.True(entity.IsDirty)
            Assert.True(Enumerable.Range(0, entity.Fields.Count).All(Function(i) entity.Fields(i).IsChanged))
        Next
        Assert.Same(clone, clone.Banner(0).Software)

        ' Changing the clone and its banner must leave the original's name, banner URL and loaded
        ' state untouched.
        clone.Softwarename = "Clone"
        clone.Banner(0).Bannerurl = "http://clone"
        Assert.Equal("Original", original.Softwarename)
        Assert.NotEqual("http://clone", original.Banner(0).Bannerurl)
        Assert.False(original.IsNew)
    End Sub

    <Fact>
    Public Sub EntitiesBehaveAsTheLayoutAndTheClientRelyOn()
        TestDatabase.Create()
        Dim fresh As New SoftwarefieldEntity()
        ' Each new record gets its own 36-character id, with defaults of an empty text, an empty
        ' byte array and zero.
        Assert.Equal(36, fresh.Softwarefieldid.Length)
        Assert.NotEqual(fresh.Softwarefieldid, New SoftwarefieldEntity().Softwarefieldid)
        Assert.Equal("", fresh.Text1)
        Assert.Equal(New Byte() {}, fresh.Picture1)
        Assert.Equal(0.0, fresh.Number1)

        Dim fields As New EntityCollection(Of SoftwarefieldEntity)()
        fields.Add(fresh)
        For Each text As String In New String() {"two", "three"}
            Dim field As New SoftwarefieldEntity()
            field.Text1 = text
            fields.Add(field)
        Next
        Database.SaveCollection(fields)
        Dim read As New EntityCollection(Of SoftwarefieldEntity)()
        Database.GetCollection(read)
        Assert.Equal(3, read.Count)
        ' Rows just read back carry no pending changes.
        Assert.Empty(read.DirtyEntities)

        Dim tracker As New EntityCollection(Of SoftwarefieldEntity)()
        read.RemovedEntitiesTracker = tracker
        Dim source As New BindingSource()
        source.DataSource = read
        Dim gone As SoftwarefieldEntity = read(0)
        ' Removing through a BindingSource must hand the removed entity to the tracker. Afterwards
        ' read(0) is the former second row.
        source.RemoveCurrent()
        Assert.Same(gone, tracker.Single())

        Using form As New Form()
            Dim box As New TextBox()
            form.Controls.Add(box)
            ' OnPropertyChanged pushes each change of the box's text into the entity at once. So
            ' typing into the box must set Text1 and make that one entity the collection's only
            ' dirty entity.
            box.DataBindings.Add("Text", source, "Text1", True, DataSourceUpdateMode.OnPropertyChanged)
            form.Show()
            Assert.Equal(read(0).Text1, box.Text)
            source.Position = 1
            Assert.Equal(read(1).Text1, box.Text)
            box.Text = "typed"
            Assert.Equal("typed", read(1).Text1)
        End Using
        Assert.Same(read(1), read.DirtyEntities.Single())
    End Sub

    <Fact>
    Public Sub ErrorPaths_AMissingDatabaseOrANothingArgument()
        TestDatabase.Create()
        Assert.False(Database.SaveEntity(Nothing))
        Assert.False(Database.DeleteEntity(Nothing))
        Assert.False(Database.DeleteCollection(Nothing))
        Database.GetCollection(Nothing)
        Dim software As SoftwareEntity = SaveSoftware("Kept", 0)
        Dim notLoaded As New SoftwareEntity(software.Softwareid)
        ' The cast selects the prefetch overload rather than the folder overload. A Nothing
        ' prefetch path leaves the entity unloaded and new without showing a message.
        Database.GetEntity(notLoaded, CType(Nothing, IPrefetchPath2))
        Assert.True(notLoaded.IsNew)
        Assert.Empty(XtraMessageBox.Shown)

        ' The path names a file in a new folder that was never created. Reading yields no rows,
        ' saving returns False, and each failure shows one message, in the order checked below.
        Database.DataPath = Path.Combine(TestDatabase.NewFolder(), "missing.tgr")
        Dim rows As New EntityCollection(Of SoftwareEntity)()
        Database.GetCollection(rows)
        Assert.Equal(0, rows.Count)
        Assert.False(Database.SaveEntity(New SoftwareEntity()))
        Assert.Equal(2, XtraMessageBox.Shown.Count)
        Assert.StartsWith("Error Loading Records", XtraMessageBox.Shown(0))
        Assert.StartsWith("Error Saving Record", XtraMessageBox.Shown(1))
    End Sub

End Class
