<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AMDBv3DataSet As MigrateUtility.AMDBv3DataSet
    Friend WithEvents JOBS_SCHEDULEDTableAdapter As MigrateUtility.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb_jobs As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_newroot As System.Windows.Forms.TextBox
    Friend WithEvents chk_copypermissions As System.Windows.Forms.CheckBox
    Friend WithEvents chk_includeaudit As System.Windows.Forms.CheckBox
    Friend WithEvents btn_migrate As System.Windows.Forms.Button
    Friend WithEvents btn_return As System.Windows.Forms.Button
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_status As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_currentitem As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AMDBv3DataSet = New MigrateUtility.AMDBv3DataSet()
        Me.JOBS_SCHEDULEDTableAdapter = New MigrateUtility.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_jobs = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_newroot = New System.Windows.Forms.TextBox()
        Me.chk_copypermissions = New System.Windows.Forms.CheckBox()
        Me.chk_includeaudit = New System.Windows.Forms.CheckBox()
        Me.btn_migrate = New System.Windows.Forms.Button()
        Me.btn_return = New System.Windows.Forms.Button()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_status = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_currentitem = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.AMDBv3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AMDBv3DataSet
        '
        Me.AMDBv3DataSet.DataSetName = "AMDBv3DataSet"
        '
        'JOBS_SCHEDULEDTableAdapter
        '
        Me.JOBS_SCHEDULEDTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.Text = "Archive job:"
        '
        'cmb_jobs
        '
        Me.cmb_jobs.DataSource = Me.AMDBv3DataSet.JOBS_SCHEDULED
        Me.cmb_jobs.DisplayMember = "Job_Name"
        Me.cmb_jobs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_jobs.Location = New System.Drawing.Point(128, 12)
        Me.cmb_jobs.Name = "cmb_jobs"
        Me.cmb_jobs.Size = New System.Drawing.Size(344, 21)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 16)
        Me.Label2.Text = "New archive root:"
        '
        'txt_newroot
        '
        Me.txt_newroot.Location = New System.Drawing.Point(128, 42)
        Me.txt_newroot.Name = "txt_newroot"
        Me.txt_newroot.Size = New System.Drawing.Size(344, 20)
        '
        'chk_copypermissions
        '
        Me.chk_copypermissions.Checked = True
        Me.chk_copypermissions.Location = New System.Drawing.Point(128, 72)
        Me.chk_copypermissions.Name = "chk_copypermissions"
        Me.chk_copypermissions.Size = New System.Drawing.Size(344, 20)
        Me.chk_copypermissions.Text = "Copy file and folder permissions"
        '
        'chk_includeaudit
        '
        Me.chk_includeaudit.Location = New System.Drawing.Point(128, 96)
        Me.chk_includeaudit.Name = "chk_includeaudit"
        Me.chk_includeaudit.Size = New System.Drawing.Size(344, 20)
        Me.chk_includeaudit.Text = "Include audit permissions"
        '
        'btn_migrate
        '
        Me.btn_migrate.Location = New System.Drawing.Point(235, 152)
        Me.btn_migrate.Name = "btn_migrate"
        Me.btn_migrate.Size = New System.Drawing.Size(75, 23)
        Me.btn_migrate.Text = "Migrate"
        '
        'btn_return
        '
        Me.btn_return.Enabled = False
        Me.btn_return.Location = New System.Drawing.Point(316, 152)
        Me.btn_return.Name = "btn_return"
        Me.btn_return.Size = New System.Drawing.Size(75, 23)
        Me.btn_return.Text = "Return"
        '
        'btn_close
        '
        Me.btn_close.Location = New System.Drawing.Point(397, 152)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(75, 23)
        Me.btn_close.Text = "Close"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 16)
        Me.Label4.Text = "Status:"
        '
        'lbl_status
        '
        Me.lbl_status.Location = New System.Drawing.Point(128, 188)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(344, 16)
        Me.lbl_status.Text = "Idle"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.Text = "Current item:"
        '
        'lbl_currentitem
        '
        Me.lbl_currentitem.AutoEllipsis = True
        Me.lbl_currentitem.Location = New System.Drawing.Point(128, 210)
        Me.lbl_currentitem.Name = "lbl_currentitem"
        Me.lbl_currentitem.Size = New System.Drawing.Size(344, 16)
        Me.lbl_currentitem.Text = "None"
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 238)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.cmb_jobs, Me.Label2, Me.txt_newroot, Me.chk_copypermissions, Me.chk_includeaudit, Me.btn_migrate, Me.btn_return, Me.btn_close, Me.Label4, Me.lbl_status, Me.Label5, Me.lbl_currentitem})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Migrate Utility"
        CType(Me.AMDBv3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
