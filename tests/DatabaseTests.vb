Imports TALMEBEX.Services.ErrorLogging.Datasets.ErrorLogDataSetTableAdapters
Imports TALMEBEX.Services.ErrorLogging.Datasets.ErrorDeltaDatasetTableAdapters

''' <summary>Starts the SQL Server stand-in once for the tests that use the database.</summary>
Public Class StandInFixture
    Public Sub New()
        SqlServerStandIn.StandIn.Start(SqlServerStandIn.StandIn.DefaultPort)
    End Sub
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class

<Collection("Database")>
Public Class DatabaseTests

    Private Shared ReadOnly ErrorDt As New DateTimeOffset(2026, 12, 1, 9, 30, 15, TimeSpan.FromHours(-5))

    Private Shared Function AddError(ds As ErrorLogDataSet, grouping As Integer, computer As String, dbSource As String, insertDt As Date) As ErrorLogDataSet.ErrorLogRow
        Return ds.ErrorLog.AddErrorLogRow(Guid.NewGuid(), grouping, "at Main()", "Exception", "boom", computer, "Clinic", Guid.NewGuid(),
                                          "App", "Sys", Guid.NewGuid(), insertDt, dbSource, New Byte() {1, 2, 3}, ErrorDt)
    End Function

    Private Shared Function AddDelta(ds As ErrorDeltaDataset, id As Guid, diffgram As Byte()) As ErrorDeltaDataset.ErrorDeltaRow
        Return ds.ErrorDelta.AddErrorDeltaRow(id, "PatientDataSet", "1.2", diffgram, "LAPTOP1", #12/4/2026 8:15:00 AM#,
                                              #12/3/2026 7:00:00 AM#, #12/2/2026 6:00:00 AM#, 42, Guid.NewGuid())
    End Function

    Private Shared Function LoadError(id As Guid) As ErrorLogDataSet.ErrorLogRow
        Dim loaded As New ErrorLogDataSet()
        loaded.FillErrorLogFromDatabase(id)
        Return loaded.ErrorLog.FindByID(id)
    End Function

    Private Shared Function LoadDelta(id As Guid) As ErrorDeltaDataset.ErrorDeltaRow
        Dim loaded As New ErrorDeltaDataset()
        loaded.FillErrorDeltaDataset(id)
        Return loaded.ErrorDelta.FindByID(id)
    End Function

    <Fact>
    Public Sub SaveErrorLogDataSetSavesAddedChangedAndDeletedRows()
        Dim ds As New ErrorLogDataSet()
        Dim kept = AddError(ds, 1, "PC-SAVE", "Laptop", #12/1/2026#)
        Dim dropped = AddError(ds, 1, "PC-SAVE", "Laptop", #12/1/2026#)
        Dim droppedId = dropped.ID
        ds.SaveErrorLogDataSet()
        Assert.Equal(DataRowState.Unchanged, kept.RowState)

        kept.Description = "changed"
        dropped.Delete()
        ds.SaveErrorLogDataSet()

        Assert.Equal("changed", LoadError(kept.ID).Description)
        Assert.Null(LoadError(droppedId))
    End Sub

    <Fact>
    Public Sub FillErrorLogFromDatabaseLoadsOneErrorWithItsValues()
        Dim ds As New ErrorLogDataSet()
        Dim row = AddError(ds, 2, "PC-LOAD", "Laptop", #12/1/2026 10:00:00 AM#)
        AddError(ds, 2, "PC-LOAD", "Laptop", #12/1/2026 10:00:00 AM#)
        ds.SaveErrorLogDataSet()

        Dim loaded As New ErrorLogDataSet()
        loaded.FillErrorLogFromDatabase(row.ID)
        Assert.Equal(1, loaded.ErrorLog.Count)
        Dim copy = loaded.ErrorLog(0)
        Assert.Equal(row.ID, copy.ID)
        Assert.Equal("boom", copy.Description)
        Assert.Equal(row.SessionID, copy.SessionID)
        Assert.Equal(#12/1/2026 10:00:00 AM#, copy.InsertDt)
        Assert.Equal(ErrorDt, copy.ErrorDt)
        Assert.Equal(ErrorDt.Offset, copy.ErrorDt.Offset)
        Assert.Equal(New Byte() {1, 2, 3}, copy.DataGram)
    End Sub

    <Fact>
    Public Sub SearchErrorLogMatchesDateRangeComputerGroupingAndSourceNewestFirst()
        Dim ds As New ErrorLogDataSet()
        Dim earlier = AddError(ds, 3, "PC-SEARCH", "Laptop", #12/5/2026#)
        earlier.ErrorDt = New DateTimeOffset(2026, 12, 5, 10, 0, 0, TimeSpan.FromHours(5))
        Dim later = AddError(ds, 3, "PC-SEARCH", "Laptop", #12/5/2026#)
        later.ErrorDt = New DateTimeOffset(2026, 12, 5, 8, 0, 0, TimeSpan.FromHours(-2))
        AddError(ds, 3, "PC-SEARCH", "Server", #12/5/2026#)
        AddError(ds, 4, "PC-SEARCH", "Laptop", #12/5/2026#)
        AddError(ds, 3, "PC-OTHER", "Laptop", #12/5/2026#)
        Dim nextDay = AddError(ds, 3, "PC-SEARCH", "Laptop", #12/6/2026 3:00:00 PM#)
        AddError(ds, 3, "PC-SEARCH", "Laptop", #12/4/2026 11:00:00 PM#)
        AddError(ds, 3, "PC-SEARCH", "Laptop", #12/7/2026#)
        ds.SaveErrorLogDataSet()

        Dim found = CType(New ErrorLogDataSet().GetSearchErrorLog("Clinic", "user", #12/5/2026#, #12/5/2026#, "PC-SEARCH", 3, "Laptop"), ErrorLogDataSet)
        Assert.Equal({later.ID, earlier.ID}, found.ErrorLog.Select(Function(r) r.ID))

        Dim filled As New ErrorLogDataSet()
        filled.FillSearchErrorLog("Clinic", "user", #12/5/2026#, #12/5/2026#, "PC-SEARCH", 3, "Laptop")
        Assert.Equal({later.ID, earlier.ID}, filled.ErrorLog.Select(Function(r) r.ID))
        filled.FillSearchErrorLog("Clinic", "user", #12/5/2026#, #12/6/2026 11:59:59 PM#, "PC-SEARCH", 3, "Laptop")
        Assert.Equal({later.ID, earlier.ID, nextDay.ID}, filled.ErrorLog.Select(Function(r) r.ID))
    End Sub

    <Fact>
    Public Sub GetTheErrorReturnsTheServerRowsOfOneGrouping()
        Dim ds As New ErrorLogDataSet()
        Dim server = AddError(ds, 500, "PC-GROUP", "Server", #12/1/2026#)
        AddError(ds, 500, "PC-GROUP", "Laptop", #12/1/2026#)
        AddError(ds, 501, "PC-GROUP", "Server", #12/1/2026#)
        ds.SaveErrorLogDataSet()

        Dim loaded As New ErrorLogDataSet()
        loaded.GetTheError(500)
        Assert.Equal({server.ID}, loaded.ErrorLog.Select(Function(r) r.ID))
    End Sub

    <Fact>
    Public Sub ActiveSessionsAreReadOneOrAll()
        Dim adapter As New ActiveSessionReadOnlyTableAdapter()
        Dim id = Guid.NewGuid(), other = Guid.NewGuid(), clinic = Guid.NewGuid()
        Assert.Equal(1, adapter.Insert(id, "A", Guid.NewGuid(), clinic, #12/1/2026 8:00:00 AM#, #12/1/2026 9:00:00 AM#, True))
        adapter.Insert(other, "I", Guid.NewGuid(), clinic, #12/1/2026#, #12/1/2026#, False)

        Dim ds = CType(New ErrorLogDataSet().GetActiveSession(id), ErrorLogDataSet)
        Dim session = ds.ActiveSessionReadOnly.Single()
        Assert.Equal(id, session.ID)
        Assert.Equal("A", session.Status)
        Assert.Equal(clinic, session.Cln_ID)
        Assert.Equal(#12/1/2026 9:00:00 AM#, session.ModifyDt)
        Assert.True(session.PreventTimeoutIn)

        Dim all As New ErrorLogDataSet.ActiveSessionReadOnlyDataTable()
        adapter.GetActiveSession(all)
        Assert.NotNull(all.FindByID(id))
        Assert.False(all.FindByID(other).PreventTimeoutIn)
    End Sub

    <Fact>
    Public Sub FillErrorDeltaDatasetLoadsOneDelta()
        Dim ds As New ErrorDeltaDataset()
        Dim row = AddDelta(ds, Guid.NewGuid(), New Byte() {9, 8, 7})
        AddDelta(ds, Guid.NewGuid(), New Byte() {1})
        ds.SaveErrorDelatDataset()

        Dim loaded As New ErrorDeltaDataset()
        loaded.FillErrorDeltaDataset(row.ID)
        Dim copy = loaded.ErrorDelta.Single()
        Assert.Equal(row.ID, copy.ID)
        Assert.Equal("PatientDataSet", copy.DatasetNm)
        Assert.Equal(New Byte() {9, 8, 7}, copy.Diffgram)
        Assert.Equal(#12/4/2026 8:15:00 AM#, copy.ProcessedDt)
        Assert.Equal(#12/3/2026 7:00:00 AM#, copy.UpdateDt)
        Assert.Equal(42, copy.FFIDGrouping)
        Assert.Equal(row.LS_ID, copy.LS_ID)
    End Sub

    <Fact>
    Public Sub SaveErrorDelatDatasetSavesAddedChangedAndDeletedRows()
        Dim ds As New ErrorDeltaDataset()
        Dim kept = AddDelta(ds, Guid.NewGuid(), New Byte() {1})
        Dim droppedId = Guid.NewGuid()
        AddDelta(ds, droppedId, New Byte() {2})
        ds.SaveErrorDelatDataset()

        kept.DatasetVersion = "1.3"
        ds.ErrorDelta.FindByID(droppedId).Delete()
        Dim added = AddDelta(ds, Guid.NewGuid(), New Byte() {3})
        ds.SaveErrorDelatDataset()

        Assert.Equal("1.3", LoadDelta(kept.ID).DatasetVersion)
        Assert.Null(LoadDelta(droppedId))
        Assert.Equal(New Byte() {3}, LoadDelta(added.ID).Diffgram)
    End Sub

    <Fact>
    Public Sub GetErrorDeltasListsAllDeltas()
        Dim ds As New ErrorDeltaDataset()
        Dim first = AddDelta(ds, Guid.NewGuid(), New Byte() {1})
        Dim second = AddDelta(ds, Guid.NewGuid(), New Byte() {2})
        ds.SaveErrorDelatDataset()

        Dim all As New ErrorDeltaDataset.ErrorDeltaDataTable()
        Dim count = New ErrorDeltaTableAdapter().GetErrorDeltas(all)
        Assert.Equal(all.Count, count)
        Assert.Equal(New Byte() {1}, all.FindByID(first.ID).Diffgram)
        Assert.Equal(New Byte() {2}, all.FindByID(second.ID).Diffgram)
    End Sub

    <Fact>
    Public Sub AdaptersInsertUpdateAndDeleteSingleRows()
        Dim errors As New ErrorLogTableAdapter()
        Dim errorId = Guid.NewGuid()
        Assert.Equal(1, errors.Insert(errorId, 6, Nothing, Nothing, "first", "PC-ROW", "Clinic", Nothing, "App", "Sys", Guid.NewGuid(), #12/1/2026#, "Laptop", Nothing, ErrorDt))
        Assert.Equal(1, errors.Update(7, Nothing, Nothing, "second", "PC-ROW", "Clinic", Nothing, "App", "Sys", Guid.NewGuid(), #12/1/2026#, "Laptop", Nothing, ErrorDt, errorId))
        Assert.Equal("second", LoadError(errorId).Description)
        Assert.Equal(7, LoadError(errorId).FFIDGrouping)
        Assert.Equal(1, errors.Delete(errorId))
        Assert.Null(LoadError(errorId))

        Dim deltas As New ErrorDeltaTableAdapter()
        Dim deltaId = Guid.NewGuid()
        Assert.Equal(1, deltas.Insert(deltaId, "PatientDataSet", "1.0", New Byte() {5}, Nothing, Nothing, #12/1/2026#, #12/1/2026#, Nothing, Nothing))
        Assert.Equal(1, deltas.Update("PatientDataSet", "2.0", New Byte() {6}, "LAPTOP2", #12/2/2026#, #12/1/2026#, #12/1/2026#, 3, Nothing, deltaId))
        Assert.Equal("2.0", LoadDelta(deltaId).DatasetVersion)
        Assert.Equal(1, deltas.Delete(deltaId))
        Assert.Null(LoadDelta(deltaId))

        Dim sessions As New ActiveSessionReadOnlyTableAdapter()
        Dim sessionId = Guid.NewGuid()
        sessions.Insert(sessionId, "A", Guid.NewGuid(), Guid.NewGuid(), #12/1/2026#, #12/1/2026#, False)
        Dim ds = CType(New ErrorLogDataSet().GetActiveSession(sessionId), ErrorLogDataSet)
        ds.ActiveSessionReadOnly(0).Status = "I"
        Assert.Equal(1, sessions.Update(ds))
        Assert.Equal("I", CType(New ErrorLogDataSet().GetActiveSession(sessionId), ErrorLogDataSet).ActiveSessionReadOnly(0).Status)
        Assert.Equal(1, sessions.Delete(sessionId))
        Assert.Equal(0, sessions.Delete(sessionId))
    End Sub

    <Fact>
    Public Sub AnAddedDeltaMayReuseTheIdOfADeletedOne()
        Dim ds As New ErrorDeltaDataset()
        Dim id = Guid.NewGuid()
        AddDelta(ds, id, New Byte() {1})
        ds.SaveErrorDelatDataset()

        ds.ErrorDelta.FindByID(id).Delete()
        AddDelta(ds, id, New Byte() {2})
        ds.SaveErrorDelatDataset()
        Assert.Equal(New Byte() {2}, LoadDelta(id).Diffgram)
    End Sub

    <Fact>
    Public Sub SavingARowThatAnotherCallerDeletedIsAConcurrencyViolation()
        Dim ds As New ErrorLogDataSet()
        Dim row = AddError(ds, 8, "PC-GONE", "Laptop", #12/1/2026#)
        ds.SaveErrorLogDataSet()
        Call New ErrorLogTableAdapter().Delete(row.ID)

        row.Description = "too late"
        Assert.Throws(Of DBConcurrencyException)(Sub() ds.SaveErrorLogDataSet())
    End Sub

    <Fact>
    Public Sub ANullForANotNullColumnIsASqlException()
        Dim ds As New ErrorDeltaDataset()
        ds.EnforceConstraints = False
        Dim row = AddDelta(ds, Guid.NewGuid(), New Byte() {1})
        row("DatasetNm") = DBNull.Value
        Dim ex = Assert.Throws(Of SqlClient.SqlException)(Sub() ds.SaveErrorDelatDataset())
        Assert.Contains("NOT NULL", ex.Message)
        Assert.Null(LoadDelta(row.ID))
    End Sub

    <Fact>
    Public Sub ADiffgramOver8000BytesComesBackWhole()
        Dim diffgram = Enumerable.Range(0, 20000).Select(Function(i) CByte(i Mod 251)).ToArray()
        Dim ds As New ErrorDeltaDataset()
        Dim row = AddDelta(ds, Guid.NewGuid(), diffgram)
        ds.SaveErrorDelatDataset()
        Assert.Equal(diffgram, LoadDelta(row.ID).Diffgram)
    End Sub

    <Fact>
    Public Sub NullSessionProcessedDateAndLaptopSessionComeBackNull()
        Dim errors As New ErrorLogDataSet()
        Dim errorRow = AddError(errors, 9, "PC-NULL", "Laptop", #12/1/2026#)
        errorRow.SetSessionIDNull()
        errors.SaveErrorLogDataSet()
        Assert.True(LoadError(errorRow.ID).IsSessionIDNull())

        Dim deltas As New ErrorDeltaDataset()
        Dim deltaRow = AddDelta(deltas, Guid.NewGuid(), New Byte() {1})
        deltaRow.SetProcessedDtNull()
        deltaRow.SetLS_IDNull()
        deltas.SaveErrorDelatDataset()
        Dim copy = LoadDelta(deltaRow.ID)
        Assert.True(copy.IsProcessedDtNull())
        Assert.True(copy.IsLS_IDNull())
        Assert.False(copy.IsFFIDGroupingNull())
    End Sub

End Class
