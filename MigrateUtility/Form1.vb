''' <summary>
''' Lets an operator pick a scheduled job from the JOBS_SCHEDULED table and migrate its archive to a
''' new root. Loading fills the typed dataset. Clicking migrate copies the selected row's name,
''' semicolon-split destinations and sources, old archive location, migrate type, archive text and
''' security flag, plus the new root and permission checkboxes, into a fresh MigrateClass, then runs
''' its startjob on a worker thread. Timer1 shows the worker's status and current item. The worker
''' writes back through openedby to this form's dataset and adapter, then toggles the close and
''' return buttons. Returning refills the table and re-enables migrate.
''' </summary>
Public Class Form1
    Public migrateobj As MigrateClass

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.JOBS_SCHEDULEDTableAdapter.Fill(Me.AMDBv3DataSet.JOBS_SCHEDULED)
    End Sub

    Private Sub btn_migrate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_migrate.Click
        If cmb_jobs.SelectedItem Is Nothing Then Exit Sub
        Dim job As AMDBv3DataSet.JOBS_SCHEDULEDRow = CType(CType(cmb_jobs.SelectedItem, DataRowView).Row, AMDBv3DataSet.JOBS_SCHEDULEDRow)
        migrateobj = New MigrateClass
        migrateobj.openedby = Me
        migrateobj.jobname = job.Job_Name
        migrateobj.archivefolders = job.Job_Destinations.Split(";")
        migrateobj.livefolders = job.Job_Sources.Split(";")
        migrateobj.oldarchiveroot = job.Job_ArchiveLocation
        migrateobj.newarchiveroot = txt_newroot.Text
        migrateobj.migratetype = job.Control_MigrateType
        migrateobj.archivetext = job.Control_Archivetext
        migrateobj.CopyPermissions = chk_copypermissions.Checked
        migrateobj.CopyPermissions_IncludeAudit = chk_includeaudit.Checked
        If Not job.IsControl_BESecurityNull Then migrateobj.BESecurity = job.Control_BESecurity
        btn_migrate.Enabled = False
        Dim jobthread As New Threading.Thread(AddressOf migrateobj.startjob)
        jobthread.Start()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lbl_status.Text = migrateobj.status
        lbl_currentitem.Text = migrateobj.currentitem
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    'Back to choosing a job, with the jobs as the migration left them.
    Private Sub btn_return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_return.Click
        Timer1.Stop()
        Me.JOBS_SCHEDULEDTableAdapter.Fill(Me.AMDBv3DataSet.JOBS_SCHEDULED)
        btn_migrate.Enabled = True
        btn_close.Enabled = True
        btn_return.Enabled = False
    End Sub
End Class
