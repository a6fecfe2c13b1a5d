Option Strict Off
Option Explicit On

Partial Public Class dstpNetwork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSysDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSysRow)
        
        Public Event tblSysRowDeleted As tblSysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSysRow(ByVal row As tblSysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSysRow(ByVal DatabaseVersion As String) As tblSysRow
            Dim rowtblSysRow As tblSysRow = CType(Me.NewRow,tblSysRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatabaseVersion}
            rowtblSysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSysRow)
            Return rowtblSysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySysIndex(ByVal SysIndex As Integer) As tblSysRow
            Return CType(Me.Rows.Find(New Object() {SysIndex}),tblSysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSysDataTable = CType(MyBase.Clone,tblSysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSysIndex = MyBase.Columns("SysIndex")
            Me.columnDatabaseVersion = MyBase.Columns("DatabaseVersion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSysIndex = New Global.System.Data.DataColumn("SysIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysIndex)
            Me.columnDatabaseVersion = New Global.System.Data.DataColumn("DatabaseVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatabaseVersion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSysIndex}, true))
            Me.columnSysIndex.AutoIncrement = true
            Me.columnSysIndex.AutoIncrementSeed = -1
            Me.columnSysIndex.AutoIncrementStep = -1
            Me.columnSysIndex.AllowDBNull = false
            Me.columnSysIndex.Unique = true
            Me.columnDatabaseVersion.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSysRow() As tblSysRow
            Return CType(Me.NewRow,tblSysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSysRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSysRowChanged(Me, New tblSysRowChangeEvent(CType(e.Row,tblSysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSysRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSysRowChanging(Me, New tblSysRowChangeEvent(CType(e.Row,tblSysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSysRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSysRowDeleted(Me, New tblSysRowChangeEvent(CType(e.Row,tblSysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSysRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSysRowDeleting(Me, New tblSysRowChangeEvent(CType(e.Row,tblSysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSysRow(ByVal row As tblSysRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstpNetwork = New dstpNetwork()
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
            attribute2.FixedValue = "tblSysDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl2634Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl2634 As tbl2634DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl2634 = CType(Me.Table,tbl2634DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_Number() As String
            Get
                Return CType(Me(Me.tabletbl2634.Serial_NumberColumn),String)
            End Get
            Set
                Me(Me.tabletbl2634.Serial_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _IN_OUT_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634._IN_OUT_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IN/OUT Enable' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634._IN_OUT_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ONSite_OffSite_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634._ONSite_OffSite_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ONSite/OffSite Enable' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634._ONSite_OffSite_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Messaging_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634.Messaging_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Messaging Enable' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634.Messaging_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Keypad_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634.Keypad_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Keypad Enable' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634.Keypad_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Pin___Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634._Pin___EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pin # Enable' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634._Pin___EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634.Version_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version Number' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634.Version_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2802_SN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634._2802_SNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2802 SN' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634._2802_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634.PositionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logical_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634.Logical_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logical Name' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634.Logical_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _In_Out_Tracking_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634._In_Out_Tracking_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In/Out Tracking Enable' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634._In_Out_Tracking_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSite_Tracking_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634.OnSite_Tracking_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSite Tracking Enable' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634.OnSite_Tracking_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Display_Hours() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2634.Display_HoursColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Display Hours' in table 'tbl2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2634.Display_HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_IN_OUT_EnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634._IN_OUT_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_IN_OUT_EnableNull()
            Me(Me.tabletbl2634._IN_OUT_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ONSite_OffSite_EnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634._ONSite_OffSite_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ONSite_OffSite_EnableNull()
            Me(Me.tabletbl2634._ONSite_OffSite_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessaging_EnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634.Messaging_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessaging_EnableNull()
            Me(Me.tabletbl2634.Messaging_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeypad_EnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634.Keypad_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeypad_EnableNull()
            Me(Me.tabletbl2634.Keypad_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Pin___EnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634._Pin___EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Pin___EnableNull()
            Me(Me.tabletbl2634._Pin___EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersion_NumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634.Version_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersion_NumberNull()
            Me(Me.tabletbl2634.Version_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2802_SNNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634._2802_SNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2802_SNNull()
            Me(Me.tabletbl2634._2802_SNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tabletbl2634.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogical_NameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634.Logical_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogical_NameNull()
            Me(Me.tabletbl2634.Logical_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_In_Out_Tracking_EnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634._In_Out_Tracking_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_In_Out_Tracking_EnableNull()
            Me(Me.tabletbl2634._In_Out_Tracking_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSite_Tracking_EnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634.OnSite_Tracking_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSite_Tracking_EnableNull()
            Me(Me.tabletbl2634.OnSite_Tracking_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplay_HoursNull() As Boolean
            Return Me.IsNull(Me.tabletbl2634.Display_HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplay_HoursNull()
            Me(Me.tabletbl2634.Display_HoursColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl2700Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl2700 As tbl2700DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl2700 = CType(Me.Table,tbl2700DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComputerName() As String
            Get
                Return CType(Me(Me.tabletbl2700.ComputerNameColumn),String)
            End Get
            Set
                Me(Me.tabletbl2700.ComputerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.ProductNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductNumber' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.ProductNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.DateNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateNumber' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.DateNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.VersionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersionNumber' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.VersionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.ClientNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientNumber' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.ClientNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableIDEntry() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableIDEntryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableIDEntry' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableIDEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableiButtonPresenceOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableiButtonPresenceOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableiButtonPresenceOnly' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableiButtonPresenceOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnableInOut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl2700.EnableInOutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableInOut' in table 'tbl2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl2700.EnableInOutColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
