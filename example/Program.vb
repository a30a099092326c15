' Records one error and one laptop's diffgram through the library, reads each back and prints it.
' Run it against the SQL Server stand-in (see README.md) or a WIC database at the library's setting.
Imports System.Text
Imports TALMEBEX.Services.ErrorLogging.Datasets

Module Program
    Sub Main()
        Dim errors As New ErrorLogDataSet()
        Dim logged = errors.ErrorLog.AddErrorLogRow(Guid.NewGuid(), 1, "at Program.Main()", "Exception", "Example error",
                                                    Environment.MachineName, "Main clinic", Guid.NewGuid(), "Example", "WIC",
                                                    Guid.NewGuid(), Date.Now, "Laptop", Nothing, DateTimeOffset.Now)
        errors.SaveErrorLogDataSet()

        Dim readErrors As New ErrorLogDataSet()
        readErrors.FillErrorLogFromDatabase(logged.ID)
        Dim err = readErrors.ErrorLog.FindByID(logged.ID)
        Console.WriteLine("Error {0}: '{1}' on {2} at {3}", err.ID, err.Description, err.Computer, err.ErrorDt)

        Dim deltas As New ErrorDeltaDataset()
        Dim saved = deltas.ErrorDelta.AddErrorDeltaRow(Guid.NewGuid(), "PatientDataSet", "1.0", Encoding.UTF8.GetBytes("<diffgr:diffgram />"),
                                                       Environment.MachineName, Date.Now, Date.Now, Date.Now, 1, Guid.NewGuid())
        deltas.SaveErrorDelatDataset()

        Dim readDeltas As New ErrorDeltaDataset()
        readDeltas.FillErrorDeltaDataset(saved.ID)
        Dim delta = readDeltas.ErrorDelta.FindByID(saved.ID)
        Console.WriteLine("Delta {0}: {1} {2} from {3}, {4} bytes", delta.ID, delta.DatasetNm, delta.DatasetVersion, delta.LaptopMachNm, delta.Diffgram.Length)
    End Sub
End Module
