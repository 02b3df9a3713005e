Option Strict Off
Option Explicit On

Partial Public Class AMDBv3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOBS_SCHEDULEDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Schedule_Time() As Date
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_TimeColumn),Date)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Schedule_Weekly_Days() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Weekly_DaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Weekly_Days' in table 'JOBS_SCHEDULED' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Weekly_DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Schedule_Once_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Once_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Once_Date' in table 'JOBS_SCHEDULED' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Once_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Schedule_Monthly_DayInst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayInstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Monthly_DayInst' in table 'JOBS_SCHEDULED' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayInstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Schedule_Monthly_Day() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Monthly_Day' in table 'JOBS_SCHEDULED' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_RunNow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_RunNowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_RunNow' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_RunNowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Notify_Addresses() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Notify_AddressesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Notify_Addresses' in table 'JOBS_SCHEDULED' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Notify_AddressesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Job_Type() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Job_TypeColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Job_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_TestRun() As Boolean
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_TestRunColumn),Boolean)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_TestRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ArchiveNoExten() As Boolean
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveNoExtenColumn),Boolean)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveNoExtenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stats_LastRunResult() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Stats_LastRunResultColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Stats_LastRunResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ArchiveAllFiles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveAllFilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_ArchiveAllFiles' in table 'JOBS_SCHEDULED' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveAllFilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_MaxSize() As Long
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_MaxSizeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_MaxSize' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_MaxSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_MinSize() As Long
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_MinSizeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_MinSize' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_MinSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_Exclusions() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ExclusionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Exclusions' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ExclusionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_BESecurity() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_BESecurityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_BESecurity' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_BESecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_FolderArchiveFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_FolderArchiveFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_FolderArchiveFlag' in table 'JOBS_SCHEDULED' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_FolderArchiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_FolderArchiveFlagText() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_FolderArchiveFlagTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_FolderArchiveFlagText' in table 'JOBS_SCHEDULED' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_FolderArchiveFlagTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_MinimumFolderDepth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_MinimumFolderDepthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_MinimumFolderDepth' in table 'JOBS_SCHEDULED' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_MinimumFolderDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_MaximumFolderDepth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_MaximumFolderDepthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_MaximumFolderDepth' in table 'JOBS_SCHEDULED' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_MaximumFolderDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_LogLevel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_LogLevelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_LogLevel' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_LogLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ReportingEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ReportingEnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_ReportingEnabled' in table 'JOBS_SCHEDULED' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ReportingEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ReportingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ReportingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_ReportingID' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ReportingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_UseGlobalExtensionsList() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_UseGlobalExtensionsListColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_UseGlobalExtensionsList' in table 'JOBS_SCHEDULED' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_UseGlobalExtensionsListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJob_SourcesNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Job_SourcesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJob_SourcesNull()
            Me(Me.tableJOBS_SCHEDULED.Job_SourcesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJob_DestinationsNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Job_DestinationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJob_DestinationsNull()
            Me(Me.tableJOBS_SCHEDULED.Job_DestinationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJob_ArchiveLocationNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Job_ArchiveLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJob_ArchiveLocationNull()
            Me(Me.tableJOBS_SCHEDULED.Job_ArchiveLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_ArchivetextNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_ArchivetextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_ArchivetextNull()
            Me(Me.tableJOBS_SCHEDULED.Control_ArchivetextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_Schedule_Weekly_DaysNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Schedule_Weekly_DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_Schedule_Weekly_DaysNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Weekly_DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_Schedule_Once_DateNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Schedule_Once_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_Schedule_Once_DateNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Once_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_Schedule_Monthly_DayInstNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayInstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_Schedule_Monthly_DayInstNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayInstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_Schedule_Monthly_DayNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_Schedule_Monthly_DayNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_RunNowNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_RunNowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_RunNowNull()
            Me(Me.tableJOBS_SCHEDULED.Control_RunNowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_Notify_AddressesNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Notify_AddressesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_Notify_AddressesNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Notify_AddressesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_ArchiveAllFilesNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_ArchiveAllFilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_ArchiveAllFilesNull()
            Me(Me.tableJOBS_SCHEDULED.Control_ArchiveAllFilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_MaxSizeNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_MaxSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_MaxSizeNull()
            Me(Me.tableJOBS_SCHEDULED.Control_MaxSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_MinSizeNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_MinSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_MinSizeNull()
            Me(Me.tableJOBS_SCHEDULED.Control_MinSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_ExclusionsNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_ExclusionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControl_ExclusionsNull()
            Me(Me.tableJOBS_SCHEDULED.Control_ExclusionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControl_BESecurityNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_BESecurityColumn)
        End Function
        
    End Class
    
End Class
