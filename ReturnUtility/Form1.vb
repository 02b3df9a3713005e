''' <summary>
''' Lets the user pick a scheduled job and fills a new ReturnClass with that job's folders and
''' settings and the form's options. It then runs the object's startjob on a background thread, and
''' a timer polls the object's status and current item into two labels.
''' </summary>
Public Class Form1
    Public returnobj As ReturnClass

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.JOBS_SCHEDULEDTableAdapter.Fill(Me.AMDBv3DataSet.JOBS_SCHEDULED)
    End Sub

    Private Sub btn_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_start.Click
        If cmb_jobs.SelectedItem Is Nothing Then Exit Sub
        Dim job As AMDBv3DataSet.JOBS_SCHEDULEDRow = CType(CType(cmb_jobs.SelectedItem, DataRowView).Row, AMDBv3DataSet.JOBS_SCHEDULEDRow)
        returnobj = New ReturnClass
        returnobj.openedby = Me
        returnobj.jobname = job.Job_Name
        ' Destinations and sources are each stored as one semicolon-separated string.
        returnobj.archivefolders = job.Job_Destinations.Split(";")
        returnobj.livefolders = job.Job_Sources.Split(";")
        returnobj.migratetype = job.Control_MigrateType
        returnobj.archivetext = job.Control_Archivetext
        returnobj.StartFolder = txt_startfolder.Text
        returnobj.FileExten = txt_extension.Text
        returnobj.ReturnNoExten = chk_noexten.Checked
        returnobj.ReturnIfLinkExists = chk_linkexists.Checked
        ' Each click replaces returnobj, so the timer then polls only the newest job.
        Dim jobthread As New Threading.Thread(AddressOf returnobj.startjob)
        jobthread.Start()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lbl_status.Text = returnobj.status
        lbl_currentitem.Text = returnobj.currentitem
    End Sub
End Class
