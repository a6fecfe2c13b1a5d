Partial Public Class dstpNetwork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl2800Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageSelection() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.LanguageSelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LanguageSelection' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.LanguageSelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tabletbl2800.SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.VersionNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionNumberNull()
            Me(Me.tabletbl2800.VersionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogicalNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.LogicalNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogicalNameNull()
            Me(Me.tabletbl2800.LogicalNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInOutEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.InOutEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInOutEnableNull()
            Me(Me.tabletbl2800.InOutEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInOutTrackingNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.InOutTrackingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInOutTrackingNull()
            Me(Me.tabletbl2800.InOutTrackingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSiteOffSiteEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.OnSiteOffSiteEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSiteOffSiteEnableNull()
            Me(Me.tabletbl2800.OnSiteOffSiteEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSiteTrackingNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.OnSiteTrackingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSiteTrackingNull()
            Me(Me.tabletbl2800.OnSiteTrackingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessagingEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.MessagingEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessagingEnableNull()
            Me(Me.tabletbl2800.MessagingEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeypadEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.KeypadEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeypadEnableNull()
            Me(Me.tabletbl2800.KeypadEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPinNoEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.PinNoEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPinNoEnableNull()
            Me(Me.tabletbl2800.PinNoEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayHoursEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.DisplayHoursEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayHoursEnableNull()
            Me(Me.tabletbl2800.DisplayHoursEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputerNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.ComputerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputerNameNull()
            Me(Me.tabletbl2800.ComputerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanguageSelectionNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.LanguageSelectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanguageSelectionNull()
            Me(Me.tabletbl2800.LanguageSelectionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl2830Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl2830 As tbl2830DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl2830 = CType(Me.Table,tbl2830DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKey() As Integer
            Get
                Return CType(Me(Me.tabletbl2830.PKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl2830.PKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogicalName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.LogicalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogicalName' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.LogicalNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MfgDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.MfgDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MfgDateTime' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.MfgDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmwareVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.FirmwareVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmwareVersion' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.FirmwareVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResetDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.ResetDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResetDateTime' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.ResetDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastImportDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.LastImportDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastImportDateTime' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.LastImportDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeadValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.HeadValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeadValue' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.HeadValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TailValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.TailValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TailValue' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.TailValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StnNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2830.StnNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StnNotes' in table 'tbl2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2830.StnNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogicalNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.LogicalNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogicalNameNull()
            Me(Me.tabletbl2830.LogicalNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tabletbl2830.SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletbl2830.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMfgDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.MfgDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMfgDateTimeNull()
            Me(Me.tabletbl2830.MfgDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmwareVersionNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.FirmwareVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmwareVersionNull()
            Me(Me.tabletbl2830.FirmwareVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResetDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.ResetDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResetDateTimeNull()
            Me(Me.tabletbl2830.ResetDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastImportDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.LastImportDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastImportDateTimeNull()
            Me(Me.tabletbl2830.LastImportDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeadValueNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.HeadValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeadValueNull()
            Me(Me.tabletbl2830.HeadValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTailValueNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.TailValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTailValueNull()
            Me(Me.tabletbl2830.TailValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStnNotesNull() As Boolean
            Return Me.IsNull(Me.tabletbl2830.StnNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStnNotesNull()
            Me(Me.tabletbl2830.StnNotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblBioRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBio As tblBioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBio = CType(Me.Table,tblBioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKey() As Integer
            Get
                Return CType(Me(Me.tabletblBio.PKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBio.PKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogicalName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.LogicalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogicalName' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.LogicalNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StationNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.StationNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StationNumber' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.StationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VoicePrompt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.VoicePromptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoicePrompt' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.VoicePromptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShutdownTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.ShutdownTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShutdownTime' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.ShutdownTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdleTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.IdleTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdleTime' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.IdleTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.DateFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateFormat' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.DateFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConnectionType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.ConnectionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionType' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.ConnectionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IPAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.IPAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPAddress' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.IPAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaudRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.BaudRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaudRate' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.BaudRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MACAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.MACAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MACAddress' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.MACAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmwareVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBio.FirmwareVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmwareVersion' in table 'tblBio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBio.FirmwareVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogicalNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.LogicalNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogicalNameNull()
            Me(Me.tabletblBio.LogicalNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tabletblBio.SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStationNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.StationNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStationNumberNull()
            Me(Me.tabletblBio.StationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoicePromptNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.VoicePromptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoicePromptNull()
            Me(Me.tabletblBio.VoicePromptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShutdownTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.ShutdownTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShutdownTimeNull()
            Me(Me.tabletblBio.ShutdownTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdleTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.IdleTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdleTimeNull()
            Me(Me.tabletblBio.IdleTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateFormatNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.DateFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateFormatNull()
            Me(Me.tabletblBio.DateFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConnectionTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.ConnectionTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConnectionTypeNull()
            Me(Me.tabletblBio.ConnectionTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIPAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblBio.IPAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIPAddressNull()
            Me(Me.tabletblBio.IPAddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
