''' <summary>
''' Runs uninstallobj.startuninstall on a worker thread as soon as the form loads, while each Timer1
''' tick shows its status and Progress and closes the form once running is False.
''' </summary>
Public Class Form1
    Public uninstallobj As New dbuninstall

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dbtransactor As New Threading.Thread(AddressOf uninstallobj.startuninstall)
        dbtransactor.Start()
        Timer1.Enabled = True
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lbl_status.Text = uninstallobj.status
        Me.ProgressBar1.Value = uninstallobj.Progress
        If uninstallobj.running = False Then
            Me.Close()
        End If
    End Sub
End Class
