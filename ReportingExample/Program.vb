' Records two archived files of job 1 in the reporting database, reads them back, changes one and deletes one.
Module Program
    Sub Main()
        Dim adapter As New _FILESTableAdapter
        adapter.Insert(1, "report.docx", "\\server\archive\finance", 24576, ".docx")
        adapter.Insert(1, "budget.xlsx", "\\server\archive\finance", 8192, ".xlsx")
        ' files keeps this first read; the update and delete below take their rows from it, while
        ' each later Show reads the table afresh.
        Dim files As AMDBv3ReportingDataSet._FILESDataTable = adapter.GetData()
        Show("After the inserts", files)

        Dim changed As AMDBv3ReportingDataSet._FILESRow = files(files.Count - 1)
        changed._PATH = "\\server\archive\finance\2026"
        changed._SIZE = 9216
        adapter.Update(changed)
        Show("After the update", adapter.GetData())

        ' Deletes by the ID of the second-to-last row of that first read; 1 and 24576 are the job
        ' and size of the first insert.
        adapter.Delete(files(files.Count - 2)._ID, 1, 24576)
        Show("After the delete", adapter.GetData())
    End Sub

    Private Sub Show(title As String, files As AMDBv3ReportingDataSet._FILESDataTable)
        Console.WriteLine(title & ":")
        For Each file As AMDBv3ReportingDataSet._FILESRow In files
            ' The full path joins _PATH and _FILENAME with a backslash.
            Console.WriteLine("  " & file._ID & "  job " & file._JOBID & "  " & file._PATH & "\" & file._FILENAME & "  " & file._SIZE & " bytes  " & file._TYPE)
        Next
    End Sub
End Module
