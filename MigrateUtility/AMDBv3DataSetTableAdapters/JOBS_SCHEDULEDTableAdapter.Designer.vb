' The JOBS_SCHEDULED table adapter of AMDBv3, in the style of AMReporting's _FILESTableAdapter. One file serves
' MigrateUtility (Fill, Update) and ReturnUtility (Fill): each build takes it into its own root namespace and
' reads the connection string from its own My.Settings.
Namespace AMDBv3DataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class JOBS_SCHEDULEDTableAdapter
        Inherits Global.System.ComponentModel.Component

        'The columns that both data sets hold, in their order; Job_Name is the key.
        Private Shared ReadOnly columnNames() As String = New String() {"Job_Name", "Job_Sources", "Job_Destinations", "Job_ArchiveLocation", _
            "Control_ArchiveDays", "Control_ArchiveMonths", "Control_ArchiveYears", "Control_UseModified", "Control_MigrateType", _
            "Control_DeleteEmpty", "Control_Utilization", "Control_Archivetext", "Control_Schedule_Type", "Control_Schedule_Time", _
            "Control_Schedule_Weekly_Days", "Control_Schedule_Once_Date", "Control_Schedule_Monthly_DayInst", "Control_Schedule_Monthly_Day", _
            "Control_RunNow", "Control_Notify_Addresses", "Control_Job_Type", "Control_TestRun", "Control_ArchiveNoExten", _
            "Stats_LastRunResult", "Control_ArchiveAllFiles", "Control_MaxSize", "Control_MinSize", "Control_Exclusions", _
            "Control_BESecurity", "Control_FolderArchiveFlag", "Control_FolderArchiveFlagText", "Control_MinimumFolderDepth", _
            "Control_MaximumFolderDepth", "Control_LogLevel", "Control_ReportingEnabled", "Control_ReportingID", "Control_UseGlobalExtensionsList"}

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                If (Not (Me._commandCollection) Is Nothing) Then
                    Me._commandCollection(0).Connection = value
                End If
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "JOBS_SCHEDULED"
            For Each columnName As String In columnNames
                tableMapping.ColumnMappings.Add(columnName, columnName)
            Next
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[JOBS_SCHEDULED] SET " & String.Join(", ", columnNames.Select(Function(c) "[" & c & "] = @" & c)) & " WHERE ([Job_Name] = @Original_Job_Name)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            For Each columnName As String In columnNames
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter() With {.ParameterName = "@" & columnName, .SourceColumn = columnName})
            Next
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter() With {.ParameterName = "@Original_Job_Name", .SourceColumn = "Job_Name", .SourceVersion = Global.System.Data.DataRowVersion.Original})
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.AMDBv3ConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT " & String.Join(", ", columnNames.Select(Function(c) "[" & c & "]")) & " FROM dbo.[JOBS_SCHEDULED]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As AMDBv3DataSet.JOBS_SCHEDULEDDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As AMDBv3DataSet.JOBS_SCHEDULEDDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
