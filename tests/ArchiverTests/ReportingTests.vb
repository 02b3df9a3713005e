Imports AM_Reporting
Imports AM_Reporting.AMDBv3ReportingDataSetTableAdapters

''' <summary>
''' Uses the generated _FILES table adapter against the installed reporting database. Each case
''' takes its own job id from Now.Ticks, so its rows can be picked out from any others. It covers
''' insert, fill, update and delete round trips, and checks that an update from a stale row is
''' refused.
''' </summary>
Public Class ReportingTests
    Public Sub New()
        EnsureInstalled()
    End Sub

    <Fact>
    Public Sub FileRecordsRoundTripThroughTheAdapter()
        Dim adapter As New _FILESTableAdapter
        Dim jobId As Long = Now.Ticks
        adapter.Insert(jobId, "a.txt", "\\server\archive", 10, ".txt")
        Dim files As New AMDBv3ReportingDataSet._FILESDataTable
        adapter.Fill(files)
        Dim row As AMDBv3ReportingDataSet._FILESRow = files.Single(Function(f) f._JOBID = jobId)
        Assert.True(row._ID > 0)

        row._SIZE = 20
        Assert.Equal(1, adapter.Update(row))
        Assert.Equal(20L, adapter.GetData().Single(Function(f) f._JOBID = jobId)._SIZE)

        ' Delete matches the size as well as the id and job. The stale size of 10 therefore
        ' removes nothing, and 20 removes the row.
        Assert.Equal(0, adapter.Delete(row._ID, jobId, 10))
        Assert.Equal(1, adapter.Delete(row._ID, jobId, 20))
        Assert.DoesNotContain(adapter.GetData(), Function(f) f._JOBID = jobId)
    End Sub

    <Fact>
    Public Sub UpdateOfARowChangedUnderneathFails()
        Dim adapter As New _FILESTableAdapter
        Dim jobId As Long = Now.Ticks
        adapter.Insert(jobId, "b.txt", "\\server\archive", 10, ".txt")
        Dim mine As AMDBv3ReportingDataSet._FILESRow = adapter.GetData().Single(Function(f) f._JOBID = jobId)
        Dim theirs As AMDBv3ReportingDataSet._FILESRow = adapter.GetData().Single(Function(f) f._JOBID = jobId)
        theirs._SIZE = 11
        adapter.Update(theirs)

        mine._SIZE = 12
        ' mine still holds 10 as its original size, which no longer matches after theirs was
        ' saved, so the adapter finds no row to update.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(mine))
    End Sub
End Class
