Partial Public Class dstpNetwork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl2700Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableKeypad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableKeypadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableKeypad' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableKeypadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableMinimize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableMinimizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableMinimize' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableMinimizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnablePINEntry() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnablePINEntryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnablePINEntry' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnablePINEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableOnSiteOffSite() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableOnSiteOffSiteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableOnSiteOffSite' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableOnSiteOffSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableOnStartup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableOnStartupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableOnStartup' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableOnStartupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HotKey() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.HotKeyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HotKey' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.HotKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableBiometrics() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableBiometricsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableBiometrics' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableBiometricsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableMessaging() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableMessagingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableMessaging' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableMessagingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnablePassword() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnablePasswordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnablePassword' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnablePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableViewTransactions() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableViewTransactionsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableViewTransactions' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableViewTransactionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableHoursDisplay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableHoursDisplayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableHoursDisplay' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableHoursDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisterDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.RegisterDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegisterDate' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.RegisterDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.ProductNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductNumberNull()
            Me(Me.tabletbl2700.ProductNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tabletbl2700.SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.DateNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateNumberNull()
            Me(Me.tabletbl2700.DateNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.VersionNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionNumberNull()
            Me(Me.tabletbl2700.VersionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.ClientNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientNumberNull()
            Me(Me.tabletbl2700.ClientNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableIDEntryNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableIDEntryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableIDEntryNull()
            Me(Me.tabletbl2700.EnableIDEntryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableiButtonPresenceOnlyNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableiButtonPresenceOnlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableiButtonPresenceOnlyNull()
            Me(Me.tabletbl2700.EnableiButtonPresenceOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableInOutNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableInOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableInOutNull()
            Me(Me.tabletbl2700.EnableInOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableKeypadNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableKeypadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableKeypadNull()
            Me(Me.tabletbl2700.EnableKeypadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableMinimizeNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableMinimizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableMinimizeNull()
            Me(Me.tabletbl2700.EnableMinimizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnablePINEntryNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnablePINEntryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnablePINEntryNull()
            Me(Me.tabletbl2700.EnablePINEntryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableOnSiteOffSiteNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableOnSiteOffSiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableOnSiteOffSiteNull()
            Me(Me.tabletbl2700.EnableOnSiteOffSiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableOnStartupNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableOnStartupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableOnStartupNull()
            Me(Me.tabletbl2700.EnableOnStartupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHotKeyNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.HotKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHotKeyNull()
            Me(Me.tabletbl2700.HotKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableBiometricsNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableBiometricsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableBiometricsNull()
            Me(Me.tabletbl2700.EnableBiometricsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tabletbl2700.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableMessagingNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableMessagingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableMessagingNull()
            Me(Me.tabletbl2700.EnableMessagingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnablePasswordNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnablePasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnablePasswordNull()
            Me(Me.tabletbl2700.EnablePasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableViewTransactionsNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableViewTransactionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableViewTransactionsNull()
            Me(Me.tabletbl2700.EnableViewTransactionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableHoursDisplayNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.EnableHoursDisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableHoursDisplayNull()
            Me(Me.tabletbl2700.EnableHoursDisplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstNameNull()
            Me(Me.tabletbl2700.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastNameNull()
            Me(Me.tabletbl2700.LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletbl2700.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegisterDateNull() As Boolean
            Return Me.IsNull(Me.tabletbl2700.RegisterDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegisterDateNull()
            Me(Me.tabletbl2700.RegisterDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl2800Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl2800 As tbl2800DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl2800 = CType(Me.Table,tbl2800DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKey() As Integer
            Get
                Return CType(Me(Me.tabletbl2800.PKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl2800.PKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.SerialNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.VersionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersionNumber' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.VersionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogicalName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.LogicalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogicalName' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.LogicalNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InOutEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.InOutEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InOutEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.InOutEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InOutTracking() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.InOutTrackingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InOutTracking' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.InOutTrackingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSiteOffSiteEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.OnSiteOffSiteEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSiteOffSiteEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.OnSiteOffSiteEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSiteTracking() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.OnSiteTrackingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSiteTracking' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.OnSiteTrackingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessagingEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.MessagingEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessagingEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.MessagingEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KeypadEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.KeypadEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeypadEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.KeypadEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PinNoEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.PinNoEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PinNoEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.PinNoEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayHoursEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.DisplayHoursEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayHoursEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.DisplayHoursEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComputerName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2800.ComputerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComputerName' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2800.ComputerNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
