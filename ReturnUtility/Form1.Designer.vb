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

    Friend WithEvents AMDBv3DataSet As ReturnUtility.AMDBv3DataSet
    Friend WithEvents JOBS_SCHEDULEDTableAdapter As ReturnUtility.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb_jobs As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_startfolder As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_extension As System.Windows.Forms.TextBox
    Friend WithEvents chk_noexten As System.Windows.Forms.CheckBox
    Friend WithEvents chk_linkexists As System.Windows.Forms.CheckBox
    Friend WithEvents btn_start As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_status As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_currentitem As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AMDBv3DataSet = New ReturnUtility.AMDBv3DataSet()
        Me.JOBS_SCHEDULEDTableAdapter = New ReturnUtility.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_jobs = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_startfolder = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_extension = New System.Windows.Forms.TextBox()
        Me.chk_noexten = New System.Windows.Forms.CheckBox()
        Me.chk_linkexists = New System.Windows.Forms.CheckBox()
        Me.btn_start = New System.Windows.Forms.Button()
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
        Me.Label2.Text = "Start folder:"
        '
        'txt_startfolder
        '
        Me.txt_startfolder.Location = New System.Drawing.Point(128, 42)
        Me.txt_startfolder.Name = "txt_startfolder"
        Me.txt_startfolder.Size = New System.Drawing.Size(344, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.Text = "File extension:"
        '
        'txt_extension
        '
        Me.txt_extension.Location = New System.Drawing.Point(128, 72)
        Me.txt_extension.Name = "txt_extension"
        Me.txt_extension.Size = New System.Drawing.Size(100, 20)
        '
        'chk_noexten
        '
        Me.chk_noexten.Location = New System.Drawing.Point(128, 100)
        Me.chk_noexten.Name = "chk_noexten"
        Me.chk_noexten.Size = New System.Drawing.Size(344, 20)
        Me.chk_noexten.Text = "Only return files without an extension"
        '
        'chk_linkexists
        '
        Me.chk_linkexists.Location = New System.Drawing.Point(128, 124)
        Me.chk_linkexists.Name = "chk_linkexists"
        Me.chk_linkexists.Size = New System.Drawing.Size(344, 20)
        Me.chk_linkexists.Text = "Only return files whose shortcut or link still exists"
        '
        'btn_start
        '
        Me.btn_start.Location = New System.Drawing.Point(397, 152)
        Me.btn_start.Name = "btn_start"
        Me.btn_start.Size = New System.Drawing.Size(75, 23)
        Me.btn_start.Text = "Start"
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.cmb_jobs, Me.Label2, Me.txt_startfolder, Me.Label3, Me.txt_extension, Me.chk_noexten, Me.chk_linkexists, Me.btn_start, Me.Label4, Me.lbl_status, Me.Label5, Me.lbl_currentitem})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Return Utility"
        CType(Me.AMDBv3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
