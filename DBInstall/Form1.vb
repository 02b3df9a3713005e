Imports System.Globalization

''' <summary>
''' Shows install progress for a database installer that runs on a worker thread; Form1_Load picks
''' the resource strings, then Do_Install starts the worker and Timer1.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Do_Install fills this with the connection strings and install folder, then runs its
    ''' startinstall on a worker thread. Timer1 reads its status, Progress and running fields to
    ''' drive the form.
    ''' </summary>
    Public installobj As New dbInstall
    Public closeme As Boolean = False
    ''' <summary>
    ''' The install folder comes from the local machine registry, with the given path as the
    ''' fallback when the value is missing. Do_Install uses it for SQLError.log and passes it to the
    ''' installer.
    ''' </summary>
    Public instloc As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "INSTLOC", "C:\Program Files\Archiver.FS")
    ''' <summary>
    ''' Both strings point at the master database of the local SQLEXPRESS instance with Windows
    ''' authentication, and both are handed to the installer before its thread starts.
    ''' </summary>
    Public dbconstring As String = "Data Source=.\SQLEXPRESS;Database=Master;Integrated Security=True;User Instance=False"
    Public reportdbconstring As String = "Data Source=.\SQLEXPRESS;Database=Master;Integrated Security=True;User Instance=False"
    ''' <summary>
    ''' Assigned in Form1_Load on every branch. That must happen before Do_Install, because its
    ''' failure path reads the message strings from it.
    ''' </summary>
    Dim resmgr As System.Resources.ResourceManager

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cultstr As String
        Dim thiscult As String
        ' Only exact name matches count. The traditional Chinese names listed select zh-Hant, the
        ' simplified ones select zh-Hans, and any other culture, such as zh-SG or fr-FR, gets
        ' en-GB. The suffix completes an embedded resource name such as
        ' DBInstall.Resource_zh-Hant.
        cultstr = CultureInfo.CurrentCulture.ToString
        If cultstr.Equals("zh-CHT") Then
            'Taiwain
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-CHS") Then
            thiscult = "zh-Hans"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-TW") Then
            'Chinese (Traditional)_Taiwan 
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-ST") Then
            'Chinese (Traditional)_United States 
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-MO") Then
            'Chinese (Traditional)_Macao SAR
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-HK") Then
            'Chinese (Traditional)_Hong Kong (SAR of China) 
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-CN") Then
            'Chinese (Simplified)_People’s Republic of China
            thiscult = "zh-Hans"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        Else
            'Default
            thiscult = "en-GB"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        End If
        ' The install begins as soon as the form loads, with no user step.
        Do_Install()
    End Sub

    ''' <summary>
    ''' Runs only once Do_Install has started the worker. It mirrors the installer's state and
    ''' closes the form when running becomes False.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lbl_status.Text = installobj.status
        ' Progress has to stay within the bar's Minimum to Maximum range, or the Value assignment
        ' throws.
        Me.ProgressBar1.Value = installobj.Progress
        If installobj.running = False Then
            Me.Close()
        End If
    End Sub
    Private Sub Do_Install()
        Try
            ' An old SQLError.log is removed so that a log found after this run came from it; a
            ' failed delete is ignored.
            If My.Computer.FileSystem.FileExists(instloc & "\SQLError.log") Then
                My.Computer.FileSystem.DeleteFile(instloc & "\SQLError.log")
            End If
        Catch ex As Exception
        End Try
        Try
            ' All three values are set before Start, so the worker sees them when startinstall
            ' begins.
            installobj.DBCONSTRING = dbconstring
            installobj.REPORTDBCONSTRING = reportdbconstring
            installobj.instloc = instloc
            Dim dbtransactor As New Threading.Thread(AddressOf installobj.startinstall)
            dbtransactor.Start()
            Timer1.Enabled = True
            Timer1.Start()
        Catch ex As Exception
            ' Reached only if setup or the thread start fails: a localised message is shown, the
            ' exception text overwrites SQLError.log, and the form closes.
            MessageBox.Show(resmgr.GetString("String1"), resmgr.GetString("String2"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim writer1 As New IO.StreamWriter(instloc & "\SQLError.log")
            writer1.WriteLine(ex.Message)
            writer1.Close()
            Me.Close()
        End Try
    End Sub
End Class
