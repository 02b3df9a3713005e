Option Strict Off
Option Explicit On

Partial Public Class AMDBv3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOBS_RUNNINGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Stats_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_Status' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Stats_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_CurrentItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Stats_CurrentItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_CurrentItem' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Stats_CurrentItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_FileCountChecked() As Long
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Stats_FileCountCheckedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_FileCountChecked' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Stats_FileCountCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_FileCountMigrated() As Long
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Stats_FileCountMigratedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_FileCountMigrated' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Stats_FileCountMigratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_FileSizeChecked() As Long
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Stats_FileSizeCheckedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_FileSizeChecked' in table 'JOBS_RUNNING' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Stats_FileSizeCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_FileSizeMigrated() As Long
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Stats_FileSizeMigratedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_FileSizeMigrated' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Stats_FileSizeMigratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_ErrorCount() As Long
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Stats_ErrorCountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_ErrorCount' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Stats_ErrorCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Stats_StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_StartTime' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Stats_StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_ArchiveDateNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Control_ArchiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_ArchiveDateNull()
            Me(Me.tableJOBS_RUNNING.Control_ArchiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_ShouldRunNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Control_ShouldRunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_ShouldRunNull()
            Me(Me.tableJOBS_RUNNING.Control_ShouldRunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_IsRunningNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Control_IsRunningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_IsRunningNull()
            Me(Me.tableJOBS_RUNNING.Control_IsRunningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStats_StatusNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Stats_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStats_StatusNull()
            Me(Me.tableJOBS_RUNNING.Stats_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStats_CurrentItemNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Stats_CurrentItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStats_CurrentItemNull()
            Me(Me.tableJOBS_RUNNING.Stats_CurrentItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStats_FileCountCheckedNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Stats_FileCountCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStats_FileCountCheckedNull()
            Me(Me.tableJOBS_RUNNING.Stats_FileCountCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStats_FileCountMigratedNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Stats_FileCountMigratedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStats_FileCountMigratedNull()
            Me(Me.tableJOBS_RUNNING.Stats_FileCountMigratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStats_FileSizeCheckedNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Stats_FileSizeCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStats_FileSizeCheckedNull()
            Me(Me.tableJOBS_RUNNING.Stats_FileSizeCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStats_FileSizeMigratedNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Stats_FileSizeMigratedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStats_FileSizeMigratedNull()
            Me(Me.tableJOBS_RUNNING.Stats_FileSizeMigratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStats_ErrorCountNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Stats_ErrorCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStats_ErrorCountNull()
            Me(Me.tableJOBS_RUNNING.Stats_ErrorCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStats_StartTimeNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_RUNNING.Stats_StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStats_StartTimeNull()
            Me(Me.tableJOBS_RUNNING.Stats_StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SETTINGSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSETTINGS As SETTINGSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSETTINGS = CType(Me.Table,SETTINGSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _setting() As String
            Get
                Return CType(Me(Me.tableSETTINGS._settingColumn),String)
            End Get
            Set
                Me(Me.tableSETTINGS._settingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _txtvalue() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETTINGS._txtvalueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '_txtvalue' in table 'SETTINGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETTINGS._txtvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _intvalue() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSETTINGS._intvalueColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '_intvalue' in table 'SETTINGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETTINGS._intvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _boolvalue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSETTINGS._boolvalueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '_boolvalue' in table 'SETTINGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETTINGS._boolvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _timevalue() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSETTINGS._timevalueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '_timevalue' in table 'SETTINGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETTINGS._timevalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_txtvalueNull() As Boolean
            Return Me.IsNull(Me.tableSETTINGS._txtvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_txtvalueNull()
            Me(Me.tableSETTINGS._txtvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_intvalueNull() As Boolean
            Return Me.IsNull(Me.tableSETTINGS._intvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_intvalueNull()
            Me(Me.tableSETTINGS._intvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_boolvalueNull() As Boolean
            Return Me.IsNull(Me.tableSETTINGS._boolvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_boolvalueNull()
            Me(Me.tableSETTINGS._boolvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_timevalueNull() As Boolean
            Return Me.IsNull(Me.tableSETTINGS._timevalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_timevalueNull()
            Me(Me.tableSETTINGS._timevalueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOBS_SCHEDULEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOBS_SCHEDULED As JOBS_SCHEDULEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOBS_SCHEDULED = CType(Me.Table,JOBS_SCHEDULEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Job_Name() As String
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Job_NameColumn),String)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Job_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Job_Sources() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Job_SourcesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job_Sources' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Job_SourcesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Job_Destinations() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Job_DestinationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job_Destinations' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Job_DestinationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Job_ArchiveLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Job_ArchiveLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job_ArchiveLocation' in table 'JOBS_SCHEDULED' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Job_ArchiveLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ArchiveDays() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ArchiveMonths() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveMonthsColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ArchiveYears() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveYearsColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveYearsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_UseModified() As Boolean
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_UseModifiedColumn),Boolean)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_UseModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_MigrateType() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_MigrateTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_MigrateTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_DeleteEmpty() As Boolean
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_DeleteEmptyColumn),Boolean)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_DeleteEmptyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Utilization() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_UtilizationColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_UtilizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Archivetext() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchivetextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Archivetext' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchivetextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Schedule_Type() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_TypeColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_TypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
