Option Strict Off
Option Explicit On

Partial Public Class AMDBv3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOBS_SCHEDULEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of JOBS_SCHEDULEDRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event JOBS_SCHEDULEDRowDeleted As JOBS_SCHEDULEDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddJOBS_SCHEDULEDRow(ByVal row As JOBS_SCHEDULEDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddJOBS_SCHEDULEDRow( _
                    ByVal Job_Name As String,  _
                    ByVal Job_Sources As String,  _
                    ByVal Job_Destinations As String,  _
                    ByVal Job_ArchiveLocation As String,  _
                    ByVal Control_ArchiveDays As Integer,  _
                    ByVal Control_ArchiveMonths As Integer,  _
                    ByVal Control_ArchiveYears As Integer,  _
                    ByVal Control_UseModified As Boolean,  _
                    ByVal Control_MigrateType As Integer,  _
                    ByVal Control_DeleteEmpty As Boolean,  _
                    ByVal Control_Utilization As Integer,  _
                    ByVal Control_Archivetext As String,  _
                    ByVal Control_Schedule_Type As Integer,  _
                    ByVal Control_Schedule_Time As Date,  _
                    ByVal Control_Schedule_Weekly_Days As String,  _
                    ByVal Control_Schedule_Once_Date As Date,  _
                    ByVal Control_Schedule_Monthly_DayInst As Integer,  _
                    ByVal Control_Schedule_Monthly_Day As Integer,  _
                    ByVal Control_RunNow As Boolean,  _
                    ByVal Control_Notify_Addresses As String,  _
                    ByVal Control_Job_Type As Integer,  _
                    ByVal Control_TestRun As Boolean,  _
                    ByVal Control_ArchiveNoExten As Boolean,  _
                    ByVal Stats_LastRunResult As Integer,  _
                    ByVal Control_ArchiveAllFiles As Boolean,  _
                    ByVal Control_MaxSize As Long,  _
                    ByVal Control_MinSize As Long,  _
                    ByVal Control_Exclusions As String,  _
                    ByVal Control_BESecurity As Boolean,  _
                    ByVal Control_FolderArchiveFlag As Boolean,  _
                    ByVal Control_FolderArchiveFlagText As String,  _
                    ByVal Control_MinimumFolderDepth As Integer,  _
                    ByVal Control_MaximumFolderDepth As Integer,  _
                    ByVal Control_LogLevel As Integer,  _
                    ByVal Control_ReportingEnabled As Boolean,  _
                    ByVal Control_ReportingID As Integer,  _
                    ByVal Control_UseGlobalExtensionsList As Boolean) As JOBS_SCHEDULEDRow
            Dim rowJOBS_SCHEDULEDRow As JOBS_SCHEDULEDRow = CType(Me.NewRow,JOBS_SCHEDULEDRow)
            Dim columnValuesArray() As Object = New Object() {Job_Name, Job_Sources, Job_Destinations, Job_ArchiveLocation, Control_ArchiveDays, Control_ArchiveMonths, Control_ArchiveYears, Control_UseModified, Control_MigrateType, Control_DeleteEmpty, Control_Utilization, Control_Archivetext, Control_Schedule_Type, Control_Schedule_Time, Control_Schedule_Weekly_Days, Control_Schedule_Once_Date, Control_Schedule_Monthly_DayInst, Control_Schedule_Monthly_Day, Control_RunNow, Control_Notify_Addresses, Control_Job_Type, Control_TestRun, Control_ArchiveNoExten, Stats_LastRunResult, Control_ArchiveAllFiles, Control_MaxSize, Control_MinSize, Control_Exclusions, Control_BESecurity, Control_FolderArchiveFlag, Control_FolderArchiveFlagText, Control_MinimumFolderDepth, Control_MaximumFolderDepth, Control_LogLevel, Control_ReportingEnabled, Control_ReportingID, Control_UseGlobalExtensionsList}
            rowJOBS_SCHEDULEDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOBS_SCHEDULEDRow)
            Return rowJOBS_SCHEDULEDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByJob_Name(ByVal Job_Name As String) As JOBS_SCHEDULEDRow
            Return CType(Me.Rows.Find(New Object() {Job_Name}),JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOBS_SCHEDULEDDataTable = CType(MyBase.Clone,JOBS_SCHEDULEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOBS_SCHEDULEDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJob_Name = MyBase.Columns("Job_Name")
            Me.columnJob_Sources = MyBase.Columns("Job_Sources")
            Me.columnJob_Destinations = MyBase.Columns("Job_Destinations")
            Me.columnJob_ArchiveLocation = MyBase.Columns("Job_ArchiveLocation")
            Me.columnControl_ArchiveDays = MyBase.Columns("Control_ArchiveDays")
            Me.columnControl_ArchiveMonths = MyBase.Columns("Control_ArchiveMonths")
            Me.columnControl_ArchiveYears = MyBase.Columns("Control_ArchiveYears")
            Me.columnControl_UseModified = MyBase.Columns("Control_UseModified")
            Me.columnControl_MigrateType = MyBase.Columns("Control_MigrateType")
            Me.columnControl_DeleteEmpty = MyBase.Columns("Control_DeleteEmpty")
            Me.columnControl_Utilization = MyBase.Columns("Control_Utilization")
            Me.columnControl_Archivetext = MyBase.Columns("Control_Archivetext")
            Me.columnControl_Schedule_Type = MyBase.Columns("Control_Schedule_Type")
            Me.columnControl_Schedule_Time = MyBase.Columns("Control_Schedule_Time")
            Me.columnControl_Schedule_Weekly_Days = MyBase.Columns("Control_Schedule_Weekly_Days")
            Me.columnControl_Schedule_Once_Date = MyBase.Columns("Control_Schedule_Once_Date")
            Me.columnControl_Schedule_Monthly_DayInst = MyBase.Columns("Control_Schedule_Monthly_DayInst")
            Me.columnControl_Schedule_Monthly_Day = MyBase.Columns("Control_Schedule_Monthly_Day")
            Me.columnControl_RunNow = MyBase.Columns("Control_RunNow")
            Me.columnControl_Notify_Addresses = MyBase.Columns("Control_Notify_Addresses")
            Me.columnControl_Job_Type = MyBase.Columns("Control_Job_Type")
            Me.columnControl_TestRun = MyBase.Columns("Control_TestRun")
            Me.columnControl_ArchiveNoExten = MyBase.Columns("Control_ArchiveNoExten")
            Me.columnStats_LastRunResult = MyBase.Columns("Stats_LastRunResult")
            Me.columnControl_ArchiveAllFiles = MyBase.Columns("Control_ArchiveAllFiles")
            Me.columnControl_MaxSize = MyBase.Columns("Control_MaxSize")
            Me.columnControl_MinSize = MyBase.Columns("Control_MinSize")
            Me.columnControl_Exclusions = MyBase.Columns("Control_Exclusions")
            Me.columnControl_BESecurity = MyBase.Columns("Control_BESecurity")
            Me.columnControl_FolderArchiveFlag = MyBase.Columns("Control_FolderArchiveFlag")
            Me.columnControl_FolderArchiveFlagText = MyBase.Columns("Control_FolderArchiveFlagText")
            Me.columnControl_MinimumFolderDepth = MyBase.Columns("Control_MinimumFolderDepth")
            Me.columnControl_MaximumFolderDepth = MyBase.Columns("Control_MaximumFolderDepth")
            Me.columnControl_LogLevel = MyBase.Columns("Control_LogLevel")
            Me.columnControl_ReportingEnabled = MyBase.Columns("Control_ReportingEnabled")
            Me.columnControl_ReportingID = MyBase.Columns("Control_ReportingID")
            Me.columnControl_UseGlobalExtensionsList = MyBase.Columns("Control_UseGlobalExtensionsList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJob_Name = New Global.System.Data.DataColumn("Job_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Name)
            Me.columnJob_Sources = New Global.System.Data.DataColumn("Job_Sources", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Sources)
            Me.columnJob_Destinations = New Global.System.Data.DataColumn("Job_Destinations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Destinations)
            Me.columnJob_ArchiveLocation = New Global.System.Data.DataColumn("Job_ArchiveLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_ArchiveLocation)
            Me.columnControl_ArchiveDays = New Global.System.Data.DataColumn("Control_ArchiveDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveDays)
            Me.columnControl_ArchiveMonths = New Global.System.Data.DataColumn("Control_ArchiveMonths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveMonths)
            Me.columnControl_ArchiveYears = New Global.System.Data.DataColumn("Control_ArchiveYears", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveYears)
            Me.columnControl_UseModified = New Global.System.Data.DataColumn("Control_UseModified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_UseModified)
            Me.columnControl_MigrateType = New Global.System.Data.DataColumn("Control_MigrateType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_MigrateType)
            Me.columnControl_DeleteEmpty = New Global.System.Data.DataColumn("Control_DeleteEmpty", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_DeleteEmpty)
            Me.columnControl_Utilization = New Global.System.Data.DataColumn("Control_Utilization", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Utilization)
            Me.columnControl_Archivetext = New Global.System.Data.DataColumn("Control_Archivetext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Archivetext)
            Me.columnControl_Schedule_Type = New Global.System.Data.DataColumn("Control_Schedule_Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Type)
            Me.columnControl_Schedule_Time = New Global.System.Data.DataColumn("Control_Schedule_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Time)
            Me.columnControl_Schedule_Weekly_Days = New Global.System.Data.DataColumn("Control_Schedule_Weekly_Days", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Weekly_Days)
            Me.columnControl_Schedule_Once_Date = New Global.System.Data.DataColumn("Control_Schedule_Once_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Once_Date)
            Me.columnControl_Schedule_Monthly_DayInst = New Global.System.Data.DataColumn("Control_Schedule_Monthly_DayInst", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Monthly_DayInst)
            Me.columnControl_Schedule_Monthly_Day = New Global.System.Data.DataColumn("Control_Schedule_Monthly_Day", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Monthly_Day)
            Me.columnControl_RunNow = New Global.System.Data.DataColumn("Control_RunNow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_RunNow)
            Me.columnControl_Notify_Addresses = New Global.System.Data.DataColumn("Control_Notify_Addresses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Notify_Addresses)
            Me.columnControl_Job_Type = New Global.System.Data.DataColumn("Control_Job_Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Job_Type)
            Me.columnControl_TestRun = New Global.System.Data.DataColumn("Control_TestRun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_TestRun)
            Me.columnControl_ArchiveNoExten = New Global.System.Data.DataColumn("Control_ArchiveNoExten", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveNoExten)
            Me.columnStats_LastRunResult = New Global.System.Data.DataColumn("Stats_LastRunResult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStats_LastRunResult)
            Me.columnControl_ArchiveAllFiles = New Global.System.Data.DataColumn("Control_ArchiveAllFiles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveAllFiles)
            Me.columnControl_MaxSize = New Global.System.Data.DataColumn("Control_MaxSize", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_MaxSize)
            Me.columnControl_MinSize = New Global.System.Data.DataColumn("Control_MinSize", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_MinSize)
            Me.columnControl_Exclusions = New Global.System.Data.DataColumn("Control_Exclusions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Exclusions)
            Me.columnControl_BESecurity = New Global.System.Data.DataColumn("Control_BESecurity", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_BESecurity)
            Me.columnControl_FolderArchiveFlag = New Global.System.Data.DataColumn("Control_FolderArchiveFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_FolderArchiveFlag)
            Me.columnControl_FolderArchiveFlagText = New Global.System.Data.DataColumn("Control_FolderArchiveFlagText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_FolderArchiveFlagText)
            Me.columnControl_MinimumFolderDepth = New Global.System.Data.DataColumn("Control_MinimumFolderDepth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_MinimumFolderDepth)
            Me.columnControl_MaximumFolderDepth = New Global.System.Data.DataColumn("Control_MaximumFolderDepth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_MaximumFolderDepth)
            Me.columnControl_LogLevel = New Global.System.Data.DataColumn("Control_LogLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_LogLevel)
            Me.columnControl_ReportingEnabled = New Global.System.Data.DataColumn("Control_ReportingEnabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ReportingEnabled)
            Me.columnControl_ReportingID = New Global.System.Data.DataColumn("Control_ReportingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ReportingID)
            Me.columnControl_UseGlobalExtensionsList = New Global.System.Data.DataColumn("Control_UseGlobalExtensionsList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_UseGlobalExtensionsList)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJob_Name}, true))
            Me.columnJob_Name.AllowDBNull = false
            Me.columnJob_Name.Unique = true
            Me.columnJob_Name.MaxLength = 50
            Me.columnJob_Sources.MaxLength = 2147483647
            Me.columnJob_Destinations.MaxLength = 2147483647
            Me.columnJob_ArchiveLocation.MaxLength = 2147483647
            Me.columnControl_ArchiveDays.AllowDBNull = false
            Me.columnControl_ArchiveMonths.AllowDBNull = false
            Me.columnControl_ArchiveYears.AllowDBNull = false
            Me.columnControl_UseModified.AllowDBNull = false
            Me.columnControl_MigrateType.AllowDBNull = false
            Me.columnControl_DeleteEmpty.AllowDBNull = false
            Me.columnControl_Utilization.AllowDBNull = false
            Me.columnControl_Archivetext.MaxLength = 2147483647
            Me.columnControl_Schedule_Type.AllowDBNull = false
            Me.columnControl_Schedule_Time.AllowDBNull = false
            Me.columnControl_Schedule_Weekly_Days.MaxLength = 2147483647
            Me.columnControl_Notify_Addresses.MaxLength = 2147483647
            Me.columnControl_Job_Type.AllowDBNull = false
            Me.columnControl_TestRun.AllowDBNull = false
            Me.columnControl_ArchiveNoExten.AllowDBNull = false
            Me.columnStats_LastRunResult.AllowDBNull = false
            Me.columnControl_Exclusions.MaxLength = 2147483647
            Me.columnControl_FolderArchiveFlagText.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewJOBS_SCHEDULEDRow() As JOBS_SCHEDULEDRow
            Return CType(Me.NewRow,JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOBS_SCHEDULEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JOBS_SCHEDULEDRowChangedEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowChanged(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JOBS_SCHEDULEDRowChangingEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowChanging(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JOBS_SCHEDULEDRowDeletedEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowDeleted(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JOBS_SCHEDULEDRowDeletingEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowDeleting(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveJOBS_SCHEDULEDRow(ByVal row As JOBS_SCHEDULEDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AMDBv3DataSet = New AMDBv3DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JOBS_SCHEDULEDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema AS Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema AS Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOBS_RUNNINGRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOBS_RUNNING As JOBS_RUNNINGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOBS_RUNNING = CType(Me.Table,JOBS_RUNNINGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Job_Name() As String
            Get
                Return CType(Me(Me.tableJOBS_RUNNING.Job_NameColumn),String)
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Job_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ArchiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Control_ArchiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_ArchiveDate' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Control_ArchiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_ShouldRun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Control_ShouldRunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_ShouldRun' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Control_ShouldRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Control_IsRunning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_RUNNING.Control_IsRunningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_IsRunning' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_RUNNING.Control_IsRunningColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
