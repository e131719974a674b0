''' <summary>
''' J7: AcTikTokProductImageTableAdapter against the SQL Server stand-in (stubs/SqlServerStandIn), started here
''' on a free loopback port with the table's schema; the library's ConnectionString setting points at it.
''' </summary>
Public Class TikTokProductImageTableAdapterTests
    Implements IDisposable

    Private ReadOnly _server As SqlServerStandIn.StandInServer
    Private ReadOnly _adapter As SmartIMSClient.DataModel.ims24600AcTikTokUploadImageDMTableAdapters.AcTikTokProductImageTableAdapter
    Private ReadOnly _table As New SmartIMSClient.DataModel.ims24600AcTikTokUploadImageDM.AcTikTokProductImageDataTable()
    ''' <summary>
    ''' One fixed creation time with milliseconds checks that the full value survives the round
    ''' trip.
    ''' </summary>
    Private ReadOnly _created As New Date(2026, 12, 14, 9, 30, 15, 120)

    Public Sub New()
        ' The server is built from the table's schema script and started first, so its Port is
        ' known for the connection string.
        _server = New SqlServerStandIn.StandInServer(IO.Path.Combine(AppContext.BaseDirectory, "AcTikTokProductImage.sql"))
        _server.Start()
        ' The setting is changed before the adapter is built, so the adapter's connection goes to
        ' this server's port.
        SmartIMSClient.DataModel.My.MySettings.Default("ConnectionString") =
            $"Data Source=127.0.0.1,{_server.Port};User ID=sa;Encrypt=False;Pooling=False"
        ' xUnit makes a new instance for each test, so each test gets its own server and starts
        ' with an empty table.
        _adapter = New SmartIMSClient.DataModel.ims24600AcTikTokUploadImageDMTableAdapters.AcTikTokProductImageTableAdapter()
    End Sub

    ''' <summary>
    ''' The adapter is disposed before the server it talks to.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _adapter.Dispose()
        _server.Dispose()
    End Sub

    <Fact>
    Public Sub ImagesGoIntoTheDatabaseAndComeBack()
        ' Insert returns the count of rows affected, 1 per row.
        Assert.Equal(1, _adapter.Insert("IMG-1", "C01", "STORE-1", New Byte() {1, 2, 3}, "ann", _created, Nothing, Nothing, 1, "one.png", "disp-1", "S-1"))
        ' Nothing for the company and display ID is stored as NULL, which IsAcCompanyIDNull
        ' confirms below.
        Assert.Equal(1, _adapter.Insert("IMG-2", Nothing, "STORE-1", New Byte() {9, 8}, "ann", _created, Nothing, Nothing, 1, "two.png", Nothing, "S-1"))

        ' A count of 2 shows the table held no rows before these inserts.
        Assert.Equal(2, _adapter.Fill(_table))
        Dim first = _table.FindByAcTikTokProductImageID("IMG-1")
        Assert.Equal(New Byte() {1, 2, 3}, first.ImageDisplay)
        Assert.Equal(_created, first.CreateDate)
        Assert.Equal("disp-1", first.ImageDisplayId)
        Assert.True(first.IsEditDateNull())
        Dim fromGetData = _adapter.GetData().FindByAcTikTokProductImageID("IMG-2")
        Assert.Equal(New Byte() {9, 8}, fromGetData.ImageDisplay)
        Assert.True(fromGetData.IsAcCompanyIDNull())
        Assert.Equal("two.png", fromGetData.FileName)

        ' change one row: Update(row), then Update(values) of the same row
        Dim big = Enumerable.Range(0, 20000).Select(Function(i) CByte(i Mod 251)).ToArray()
        ' The 20000-byte array of values 0 to 250 is far larger than the first image, so the
        ' update must replace it whole.
        first.ImageDisplay = big
        first.EditBy = "bob"
        first.EditDate = _created.AddDays(1)
        first.Stamp = 2
        ' Update(row) sends the changed row, and one affected row means its original values
        ' matched the stored ones.
        Assert.Equal(1, _adapter.Update(first))
        _adapter.Fill(_table)
        first = _table.FindByAcTikTokProductImageID("IMG-1")
        Assert.Equal(big, first.ImageDisplay)
        Assert.Equal(_created.AddDays(1), first.EditDate)
        Assert.Equal(2, first.Stamp)
        ' The first eleven arguments are new values and the rest are the originals the row must
        ' still have, including Stamp 2; a match changes one row.
        Assert.Equal(1, _adapter.Update("C01", "STORE-2", first.ImageDisplay, "ann", _created, "bob", first.EditDate, 3, "one.png", "disp-1", "S-1",
                                        "IMG-1", "C01", "STORE-1", "ann", _created, "bob", first.EditDate, 2, "S-1"))
        _adapter.Fill(_table)
        Assert.Equal("STORE-2", _table.FindByAcTikTokProductImageID("IMG-1").AcTikTokStoreID)
        Assert.Equal(3, _table.FindByAcTikTokProductImageID("IMG-1").Stamp)

        ' delete the other
        Dim second = _table.FindByAcTikTokProductImageID("IMG-2")
        ' The originals include NULLs for the company and edit columns, and the delete still
        ' matches the row.
        Assert.Equal(1, _adapter.Delete(second.AcTikTokProductImageID, Nothing, second.AcTikTokStoreID, second.CreateBy, second.CreateDate, Nothing, Nothing, second.Stamp, second.SessionID))
        Assert.Equal(1, _adapter.Fill(_table))
        Assert.Equal("IMG-1", _table(0).AcTikTokProductImageID)
    End Sub

    <Fact>
    Public Sub UpdateOfARowChangedSinceItWasReadRaisesDBConcurrencyException()
        ' After this insert the stored Stamp is 1.
        _adapter.Insert("IMG-1", "C01", "STORE-1", New Byte() {1, 2, 3}, "ann", _created, Nothing, Nothing, 1, "one.png", Nothing, "S-1")
        _adapter.Fill(_table)
        ' someone else saves the row meanwhile
        Dim other = _adapter.GetData()
        other(0).Stamp = 2
        ' A second copy saves Stamp 2, so the stored row no longer equals what _table read.
        Assert.Equal(1, _adapter.Update(other(0)))

        _table(0).EditBy = "bob"
        ' _table(0) still holds Stamp 1 as its original, so the update matches no row and raises
        ' DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() _adapter.Update(_table(0)))
        ' A delete with the old Stamp 1 matches nothing and returns 0.
        Assert.Equal(0, _adapter.Delete("IMG-1", "C01", "STORE-1", "ann", _created, Nothing, Nothing, 1, "S-1"))

        _adapter.Fill(_table)
        ' The reload shows the other copy's save and no trace of the refused edit.
        Assert.Equal(2, _table(0).Stamp)
        Assert.True(_table(0).IsEditByNull())
    End Sub
End Class
