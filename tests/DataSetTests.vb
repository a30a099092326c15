Imports System.IO

Public Class DataSetTests

    <Fact>
    Public Sub DiffgramWithSchemaRoundTripsTypedRows()
        Dim ds As New ErrorLogDataSet()
        Dim errorDt As New DateTimeOffset(2026, 12, 1, 9, 30, 15, TimeSpan.FromHours(-5))
        Dim full = ds.ErrorLog.AddErrorLogRow(Guid.NewGuid(), 7, "at Main()", "Exception", "boom", "PC1", "Clinic", Guid.NewGuid(),
                                              "App", "Sys", Guid.NewGuid(), #12/1/2026 10:00:00 AM#, "Laptop", New Byte() {1, 2, 3}, errorDt)
        Dim sparse = ds.ErrorLog.AddErrorLogRow(Guid.NewGuid(), 8, Nothing, Nothing, Nothing, "PC2", "Clinic", Guid.Empty,
                                                "App", "Sys", Guid.NewGuid(), #12/2/2026#, "Server", Nothing, errorDt)
        sparse.SetSessionIDNull()
        sparse.SetDataGramNull()
        Dim session = ds.ActiveSessionReadOnly.AddActiveSessionReadOnlyRow(Guid.NewGuid(), "A", Guid.NewGuid(), Guid.NewGuid(),
                                                                            #12/1/2026#, #12/3/2026#, True)
        ds.AcceptChanges()
        full.Description = "changed"

        Dim schema As New StringWriter(), diffgram As New StringWriter()
        ds.WriteXmlSchema(schema)
        ds.WriteXml(diffgram, XmlWriteMode.DiffGram)
        Dim copy As New ErrorLogDataSet()
        copy.ReadXmlSchema(New StringReader(schema.ToString()))
        copy.ReadXml(New StringReader(diffgram.ToString()), XmlReadMode.DiffGram)

        Dim fullCopy = copy.ErrorLog.FindByID(full.ID)
        Assert.Equal("changed", fullCopy.Description)
        Assert.Equal("boom", CStr(fullCopy("Description", DataRowVersion.Original)))
        Assert.Equal(DataRowState.Modified, fullCopy.RowState)
        Assert.Equal(full.SessionID, fullCopy.SessionID)
        Assert.Equal(New Byte() {1, 2, 3}, fullCopy.DataGram)
        Assert.Equal(errorDt, fullCopy.ErrorDt)
        Assert.Equal(errorDt.Offset, fullCopy.ErrorDt.Offset)
        Assert.False(fullCopy.IsSessionIDNull())

        Dim sparseCopy = copy.ErrorLog.FindByID(sparse.ID)
        Assert.True(sparseCopy.IsSessionIDNull())
        Assert.True(sparseCopy.IsDataGramNull())
        Assert.True(sparseCopy.IsStackTraceNull())
        Assert.Equal(DataRowState.Unchanged, sparseCopy.RowState)
        Assert.Throws(Of StrongTypingException)(Function() sparseCopy.SessionID)

        Dim sessionCopy = copy.ActiveSessionReadOnly.FindByID(session.ID)
        Assert.Equal("A", sessionCopy.Status)
        Assert.Equal(session.Cln_ID, sessionCopy.Cln_ID)
        Assert.Equal(#12/3/2026#, sessionCopy.ModifyDt)
        Assert.True(sessionCopy.PreventTimeoutIn)
    End Sub

End Class
