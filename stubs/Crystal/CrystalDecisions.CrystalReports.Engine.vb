' Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports runtime, not to be had for Mono).
' A report class (ReportClass) names its tables and fields (Database), its groups and formula fields
' (DataDefinition) and the columns it shows. Render turns the data set given to SetDataSource into pages
' of text lines: the rows of the report's first table that RecordSelectionFormula keeps, sorted and headed
' by its groups. The formula fields give the header texts, the fields of the date and time columns, and the
' flags: a column or a signature line is left out while its suppress formula is True, and a group starts a
' new page while its page break formula is True. A summary report shows one line of totals per group of its
' last group field instead of the rows. CrystalReportViewer (CrystalDecisions.Windows.Forms.vb) shows,
' prints and exports the pages.
Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.Text

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class FieldDefinition
        Private m_Name As String

        Public Sub New(ByVal name As String)
            m_Name = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_Name
            End Get
        End Property
    End Class

    Public Class DatabaseFieldDefinition
        Inherits FieldDefinition

        Private m_TableName As String

        Public Sub New(ByVal tableName As String, ByVal name As String)
            MyBase.New(name)
            m_TableName = tableName
        End Sub

        Public ReadOnly Property TableName() As String
            Get
                Return m_TableName
            End Get
        End Property
    End Class

    Public Class FormulaFieldDefinition
        Inherits FieldDefinition

        Private m_Text As String = ""

        Public Sub New(ByVal name As String, ByVal text As String)
            MyBase.New(name)
            m_Text = text
        End Sub

        Public Property Text() As String
            Get
                Return m_Text
            End Get
            Set(ByVal value As String)
                m_Text = value
            End Set
        End Property
    End Class

    ''' <summary>Items found by name (any case) or by position.</summary>
    Public MustInherit Class NamedItems(Of T)
        Implements IEnumerable

        Private ReadOnly m_Items As New List(Of T)
        Private ReadOnly m_Kind As String
        Private ReadOnly m_NameOf As Func(Of T, String)

        Protected Sub New(ByVal kind As String, ByVal nameOfItem As Func(Of T, String))
            m_Kind = kind
            m_NameOf = nameOfItem
        End Sub

        Friend Sub Add(ByVal item As T)
            m_Items.Add(item)
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each i As T In m_Items
                    If String.Equals(m_NameOf(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
                Next
                Throw New ArgumentException("Invalid " & m_Kind & " name: " & name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return m_Items(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_Items.GetEnumerator()
        End Function
    End Class

    Public Class FieldDefinitions
        Inherits NamedItems(Of FieldDefinition)

        Public Sub New()
            MyBase.New("field", Function(i) i.Name)
        End Sub
    End Class

    Public Class FormulaFieldDefinitions
        Inherits NamedItems(Of FormulaFieldDefinition)

        Public Sub New()
            MyBase.New("formula", Function(i) i.Name)
        End Sub
    End Class

    Public Class Table
        Private m_Name As String
        Private m_Fields As New FieldDefinitions

        Public Sub New(ByVal name As String)
            m_Name = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_Name
            End Get
        End Property

        Public ReadOnly Property Fields() As FieldDefinitions
            Get
                Return m_Fields
            End Get
        End Property
    End Class

    Public Class Tables
        Inherits NamedItems(Of Table)

        Public Sub New()
            MyBase.New("table", Function(i) i.Name)
        End Sub
    End Class

    Public Class Database
        Private m_Tables As New Tables

        Public ReadOnly Property Tables() As Tables
            Get
                Return m_Tables
            End Get
        End Property
    End Class

    Public Class Group
        Private m_ConditionField As FieldDefinition
        Friend PageBreakFormula As String

        Public Sub New(ByVal conditionField As FieldDefinition)
            m_ConditionField = conditionField
        End Sub

        Public Property ConditionField() As FieldDefinition
            Get
                Return m_ConditionField
            End Get
            Set(ByVal value As FieldDefinition)
                m_ConditionField = value
            End Set
        End Property
    End Class

    Public Class Groups
        Implements IEnumerable

        Private ReadOnly m_Items As New List(Of Group)

        Friend Sub Add(ByVal item As Group)
            m_Items.Add(item)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Group
            Get
                Return m_Items(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_Items.GetEnumerator()
        End Function
    End Class

    Public Class DataDefinition
        Private m_Groups As New Groups
        Private m_FormulaFields As New FormulaFieldDefinitions
        Private m_RecordSelectionFormula As String = ""

        Public ReadOnly Property Groups() As Groups
            Get
                Return m_Groups
            End Get
        End Property

        Public ReadOnly Property FormulaFields() As FormulaFieldDefinitions
            Get
                Return m_FormulaFields
            End Get
        End Property

        Public Property RecordSelectionFormula() As String
            Get
                Return m_RecordSelectionFormula
            End Get
            Set(ByVal value As String)
                m_RecordSelectionFormula = If(value, "")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' PrintOptions carries only PaperOrientation here, and Render never reads it, so orientation
    ''' has no effect on the text pages, unlike Crystal, where it sets the layout of the printed
    ''' page.
    ''' </summary>
    Public Class PrintOptions
        Private m_PaperOrientation As CrystalDecisions.[Shared].PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.DefaultPaperOrientation

        Public Property PaperOrientation() As CrystalDecisions.[Shared].PaperOrientation
            Get
                Return m_PaperOrientation
            End Get
            Set(ByVal value As CrystalDecisions.[Shared].PaperOrientation)
                m_PaperOrientation = value
            End Set
        End Property
    End Class

    Public Class ReportDocument
        Inherits Component

        ''' <summary>One column of the report: a field of its first table or a formula ("@Name").</summary>
        Private Class ReportColumn
            Public Title As String
            Public Source As String
            Public Format As String
            Public Width As Integer
            Public SuppressFormula As String
        End Class

        Private Class FooterLine
            Public Text As String
            Public SuppressFormula As String
        End Class

        Private m_Database As New Database
        Private m_DataDefinition As New DataDefinition
        Private m_PrintOptions As New PrintOptions
        Private m_DataSource As DataSet
        Private ReadOnly m_Headers As New List(Of String)
        Private ReadOnly m_Columns As New List(Of ReportColumn)
        Private ReadOnly m_GroupFooters As New List(Of FooterLine)
        Private m_SummaryOnly As Boolean
        Private m_SortFields As String = ""

        ''' <summary>
        ''' Each page holds a fixed 56 body lines under the repeated header, unlike Crystal, which
        ''' breaks pages by the paper size and the heights of the report's sections.
        ''' </summary>
        Public Const LinesPerPage As Integer = 56

        Public ReadOnly Property Database() As Database
            Get
                Return m_Database
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return m_DataDefinition
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return m_PrintOptions
            End Get
        End Property

        Public Property RecordSelectionFormula() As String
            Get
                Return m_DataDefinition.RecordSelectionFormula
            End Get
            Set(ByVal value As String)
                m_DataDefinition.RecordSelectionFormula = value
            End Set
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            m_DataSource = dataSet
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            If dataTable.DataSet IsNot Nothing Then
                m_DataSource = dataTable.DataSet
            Else
                m_DataSource = New DataSet
                m_DataSource.Tables.Add(dataTable)
            End If
        End Sub

#Region " Report definition (used by the report classes) "

        ''' <summary>Names a table of the data set and its fields; the first table holds the report's rows.</summary>
        Protected Sub AddTable(ByVal tableName As String, ByVal ParamArray fieldNames() As String)
            ' Crystal's ReportDocument has no such definition methods: a report class made by its
            ' designer loads its tables, groups, formulas and layout from an embedded .rpt
            ' resource, while here each report's constructor builds them with AddTable and the
            ' calls after it.
            Dim t As New Table(tableName)
            For Each f As String In fieldNames
                t.Fields.Add(New DatabaseFieldDefinition(tableName, f))
            Next
            m_Database.Tables.Add(t)
        End Sub

        ''' <summary>Groups the rows by a field; while pageBreakFormula is True each group starts a new page.</summary>
        Protected Sub AddGroup(ByVal tableName As String, ByVal fieldName As String, Optional ByVal pageBreakFormula As String = "")
            Dim g As New Group(m_Database.Tables(tableName).Fields(fieldName))
            g.PageBreakFormula = pageBreakFormula
            m_DataDefinition.Groups.Add(g)
        End Sub

        Protected Sub AddFormula(ByVal name As String, Optional ByVal text As String = "")
            m_DataDefinition.FormulaFields.Add(New FormulaFieldDefinition(name, text))
        End Sub

        ''' <summary>A header line: literal text, or "@Name" for a formula's value.</summary>
        Protected Sub AddHeader(ByVal text As String)
            m_Headers.Add(text)
        End Sub

        ''' <summary>
        ''' A column: source is a field of the first table or "@Name" for a formula whose text names the field;
        ''' a title starting with "@" is a formula's value. Format: DATE, DOW, TIME (12 or 24 hours by the AMPM
        ''' formula), HOURS (minutes shown as hours) or a .NET format string.
        ''' </summary>
        Protected Sub AddColumn(ByVal title As String, ByVal source As String, Optional ByVal width As Integer = 12, Optional ByVal format As String = "", Optional ByVal suppressFormula As String = "")
            m_Columns.Add(New ReportColumn With {.Title = title, .Source = source, .Width = width, .Format = format, .SuppressFormula = suppressFormula})
        End Sub

        ''' <summary>A line printed after each group of the last group field, left out while suppressFormula is True.</summary>
        Protected Sub AddGroupFooter(ByVal text As String, Optional ByVal suppressFormula As String = "")
            m_GroupFooters.Add(New FooterLine With {.Text = text, .SuppressFormula = suppressFormula})
        End Sub

        ''' <summary>Shows one line of totals per group of the last group field instead of the rows.</summary>
        Protected Property SummaryOnly() As Boolean
            Get
                Return m_SummaryOnly
            End Get
            Set(ByVal value As Boolean)
                m_SummaryOnly = value
            End Set
        End Property

        ''' <summary>Fields that order the rows within the groups, comma separated.</summary>
        Protected Property SortFields() As String
            Get
                Return m_SortFields
            End Get
            Set(ByVal value As String)
                m_SortFields = value
            End Set
        End Property

#End Region

#Region " Rendering "

        Private Function FormulaText(ByVal name As String) As String
            Return m_DataDefinition.FormulaFields(name).Text
        End Function

        Private Function IsTrue(ByVal formulaName As String) As Boolean
            If String.IsNullOrEmpty(formulaName) Then Return False
            Return String.Equals(FormulaText(formulaName).Trim(), "True", StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>The value of a formula: a field reference gives the row's field, a string literal its text.</summary>
        Private Function FormulaValue(ByVal name As String, ByVal row As DataRow) As Object
            ' Only three forms of formula text are understood: a {table.field} reference, a
            ' double-quoted string with a doubled quote for each quote, or any other text returned
            ' as it stands. Flags such as "True" therefore work by text comparison. Crystal
            ' evaluates the full formula language, whereas here an If expression or a function
            ' call is returned as its raw text.
            Dim text As String = FormulaText(name).Trim()
            If text.StartsWith("{") AndAlso text.EndsWith("}") Then
                If row Is Nothing Then Return Nothing
                Return row(FieldOf(text))
            End If
            If text.Length >= 2 AndAlso text.StartsWith("""") AndAlso text.EndsWith("""") Then
                Return text.Substring(1, text.Length - 2).Replace("""""", """")
            End If
            Return text
        End Function

        Private Shared Function FieldOf(ByVal reference As String) As String
            Dim inner As String = reference.Trim("{"c, "}"c)
            Return inner.Substring(inner.IndexOf("."c) + 1)
        End Function

        Private Function TextOf(ByVal source As String) As String
            If source.StartsWith("@") Then Return CStr(FormulaValue(source.Substring(1), Nothing))
            Return source
        End Function

        Private Function ColumnValue(ByVal c As ReportColumn, ByVal row As DataRow) As Object
            If c.Source.StartsWith("@") Then Return FormulaValue(c.Source.Substring(1), row)
            Return row(c.Source)
        End Function

        Private Function FormatValue(ByVal c As ReportColumn, ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Select Case c.Format
                Case "DATE"
                    Return CDate(value).ToShortDateString()
                Case "DOW"
                    Return CDate(value).ToString("ddd")
                Case "TIME"
                    Return CDate(value).ToString(If(IsTrue("AMPM"), "h:mm tt", "H:mm"))
                Case "HOURS"
                    ' A negative total is a marker (blank, dash or exception), not a time.
                    If CDbl(value) < 0 Then Return ""
                    Return (CDbl(value) / 60).ToString("0.00")
                Case ""
                    Return value.ToString()
                Case Else
                    Return String.Format("{0:" & c.Format & "}", value)
            End Select
        End Function

        Private Shared Function Cell(ByVal text As String, ByVal width As Integer) As String
            If text.Length >= width Then Return text.Substring(0, width - 1) & " "
            Return text.PadRight(width)
        End Function

        ''' <summary>The selection formula as a DataView row filter.</summary>
        Friend Shared Function ToRowFilter(ByVal formula As String) As String
            ' The selection formula is translated token by token into DataTable.Select filter
            ' syntax rather than evaluated as Crystal formula language. A {table.field} reference
            ' becomes [field] with the table dropped, and a double-quoted string becomes a
            ' single-quoted one. Date(...) or DateTime(...) with up to six numeric parts becomes a
            ' #MM/dd/yyyy HH:mm:ss# literal, and every other word or sign is copied unchanged, so
            ' only syntax that row filters also accept works. Example: {tblTransactions1.Status} =
            ' "A" becomes [Status] = 'A'.
            Dim sb As New StringBuilder
            Dim i As Integer = 0
            Dim s As String = If(formula, "")
            While i < s.Length
                Dim ch As Char = s(i)
                If ch = "{"c Then
                    Dim j As Integer = s.IndexOf("}"c, i)
                    sb.Append("[").Append(FieldOf(s.Substring(i, j - i + 1))).Append("]")
                    i = j + 1
                ElseIf ch = """"c Then
                    Dim value As New StringBuilder
                    i += 1
                    While i < s.Length
                        If s(i) = """"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = """"c Then
                                value.Append(""""c)
                                i += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        value.Append(s(i))
                        i += 1
                    End While
                    i += 1
                    sb.Append("'").Append(value.ToString().Replace("'", "''")).Append("'")
                ElseIf Char.IsLetter(ch) Then
                    Dim j As Integer = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    End While
                    Dim word As String = s.Substring(i, j - i)
                    Dim k As Integer = j
                    While k < s.Length AndAlso s(k) = " "c
                        k += 1
                    End While
                    If (word.Equals("DateTime", StringComparison.OrdinalIgnoreCase) OrElse word.Equals("Date", StringComparison.OrdinalIgnoreCase)) _
                        AndAlso k < s.Length AndAlso s(k) = "("c Then
                        Dim close As Integer = s.IndexOf(")"c, k)
                        Dim parts() As String = s.Substring(k + 1, close - k - 1).Split(","c)
                        Dim n(5) As Integer
                        For p As Integer = 0 To parts.Length - 1
                            n(p) = CInt(parts(p).Trim())
                        Next
                        sb.Append("#").Append(New DateTime(n(0), n(1), n(2), n(3), n(4), n(5)).ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture)).Append("#")
                        i = close + 1
                    Else
                        sb.Append(word)
                        i = j
                    End If
                Else
                    sb.Append(ch)
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function

        ''' <summary>The report as pages of text lines; a report without data gives one page of headers.</summary>
        Friend Function Render() As List(Of List(Of String))
            ' Output is plain text lines rather than Crystal's laid-out graphical pages. A column
            ' or a footer line is dropped only when the text of its suppress formula is True,
            ' because formulas are not evaluated here.
            Dim columns As New List(Of ReportColumn)
            For Each c As ReportColumn In m_Columns
                If Not IsTrue(c.SuppressFormula) Then columns.Add(c)
            Next

            Dim header As New List(Of String)
            For Each h As String In m_Headers
                header.Add(TextOf(h))
            Next
            Dim titles As New StringBuilder
            For Each c As ReportColumn In columns
                titles.Append(Cell(TextOf(c.Title), c.Width))
            Next
            header.Add(titles.ToString().TrimEnd())
            header.Add(New String("-"c, Math.Max(titles.Length, 1)))

            ' Body lines; Nothing marks a page break.
            Dim body As New List(Of String)
            Dim groups As New List(Of Group)
            For Each g As Group In m_DataDefinition.Groups
                groups.Add(g)
            Next
            If m_DataSource IsNot Nothing AndAlso m_Database.Tables.Count > 0 Then
                Dim tbl As DataTable = m_DataSource.Tables(m_Database.Tables(0).Name)
                Dim sort As New List(Of String)
                For Each g As Group In groups
                    sort.Add("[" & g.ConditionField.Name & "]")
                Next
                For Each f As String In m_SortFields.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                    sort.Add("[" & f.Trim() & "]")
                Next
                Dim rows() As DataRow = tbl.Select(ToRowFilter(RecordSelectionFormula), String.Join(", ", sort.ToArray()))

                Dim last As Integer = groups.Count - 1
                Dim current(Math.Max(last, 0)) As String
                Dim groupRows As New List(Of DataRow)
                For r As Integer = 0 To rows.Length
                    Dim row As DataRow = If(r < rows.Length, rows(r), Nothing)
                    ' The first group whose value changes at this row closes the groups within it.
                    Dim changed As Integer = If(row Is Nothing, 0, groups.Count)
                    If row IsNot Nothing Then
                        For k As Integer = 0 To last
                            If r = 0 OrElse Convert.ToString(row(groups(k).ConditionField.Name)) <> current(k) Then
                                changed = k
                                Exit For
                            End If
                        Next
                    End If
                    If r > 0 AndAlso changed <= last Then
                        If m_SummaryOnly Then body.Add(SummaryLine(columns, groupRows))
                        For Each f As FooterLine In m_GroupFooters
                            If Not IsTrue(f.SuppressFormula) Then
                                body.Add("")
                                body.Add(f.Text)
                            End If
                        Next
                        groupRows.Clear()
                        If row IsNot Nothing AndAlso (IsTrue(groups(last).PageBreakFormula) OrElse (changed < last AndAlso IsTrue(groups(changed).PageBreakFormula))) Then
                            body.Add(Nothing)
                        ElseIf row IsNot Nothing Then
                            body.Add("")
                        End If
                    End If
                    If row Is Nothing Then Exit For
                    For k As Integer = changed To last
                        current(k) = Convert.ToString(row(groups(k).ConditionField.Name))
                        If Not (m_SummaryOnly AndAlso k = last) Then body.Add(New String(" "c, 2 * k) & current(k))
                    Next
                    groupRows.Add(row)
                    If Not m_SummaryOnly Then
                        Dim line As New StringBuilder(New String(" "c, 2 * groups.Count))
                        For Each c As ReportColumn In columns
                            line.Append(Cell(FormatValue(c, ColumnValue(c, row)), c.Width))
                        Next
                        body.Add(line.ToString().TrimEnd())
                    End If
                Next
            End If

            Dim pages As New List(Of List(Of String))
            Dim page As List(Of String) = Nothing
            For Each line As String In body
                If page Is Nothing OrElse line Is Nothing OrElse page.Count >= header.Count + LinesPerPage Then
                    page = New List(Of String)(header)
                    pages.Add(page)
                End If
                If line IsNot Nothing Then page.Add(line)
            Next
            If pages.Count = 0 Then pages.Add(New List(Of String)(header))
            For p As Integer = 0 To pages.Count - 1
                pages(p).Add("")
                pages(p).Add("Page " & (p + 1) & " of " & pages.Count)
            Next
            Return pages
        End Function

        ''' <summary>
        ''' One line for a group: the HOURS columns are summed over its rows (the negative markers that
        ''' stand for a blank or an exception are left out), other columns show the first row's value.
        ''' </summary>
        Private Function SummaryLine(ByVal columns As List(Of ReportColumn), ByVal rows As List(Of DataRow)) As String
            Dim line As New StringBuilder(New String(" "c, 2 * Math.Max(m_DataDefinition.Groups.Count - 1, 0)))
            For Each c As ReportColumn In columns
                Dim value As Object = ColumnValue(c, rows(0))
                If c.Format = "HOURS" AndAlso Not c.Source.StartsWith("@") Then
                    Dim sum As Double = 0
                    For Each row As DataRow In rows
                        If Not IsDBNull(row(c.Source)) AndAlso CDbl(row(c.Source)) > 0 Then sum += CDbl(row(c.Source))
                    Next
                    value = sum
                End If
                line.Append(Cell(FormatValue(c, value), c.Width))
            Next
            Return line.ToString().TrimEnd()
        End Function

#End Region

    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace
