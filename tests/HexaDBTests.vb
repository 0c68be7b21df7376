Imports JalvaVio.WellaTro

Public Class HexaDBTests

    <Fact>
    Public Sub LogsAppendOneCommaSeparatedLineACall()
        Dim file As String = Path.GetTempFileName()
        Dim stamp As Date = New Date(2026, 12, 16, 9, 30, 0)
        Dim entry As New LookupClass.LOG_FILE With {.Log_Path = file, .DateTime = stamp, .Visitor_IP = "10.0.0.7",
                                                    .Log_Module = "Search", .Err_Msg = "no row", .Search_Param = "zip=90210"}
        Dim db As New HexaDB
        Try
            db.errLog(entry)
            db.HistoryLog(entry)
            entry.Err_Msg = "second"
            db.errLog(entry)
            Assert.Equal({CStr(stamp) & ",10.0.0.7,Search,no row",
                          CStr(stamp) & ",10.0.0.7,zip=90210",
                          CStr(stamp) & ",10.0.0.7,Search,second"}, IO.File.ReadAllLines(file))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

End Class
