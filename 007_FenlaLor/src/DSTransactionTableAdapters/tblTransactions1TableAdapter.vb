Namespace DSTransactionTableAdapters
    
    Partial Public Class tblTransactions1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Builds the fixed set of 52 commands this adapter can run; none of them is executed here.
        ''' OLE DB binds each "?" by its position in the text, not by parameter name. So in every
        ''' command below, the Parameters.Add calls must stay in the same order as the "?" marks
        ''' they fill. The names only label the parameters, and renaming one changes nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' A Visual Basic array bound is the highest index, so (51) gives slots 0 through 51. A
            ' further command needs the bound raised. Each slot stays tied to the text assigned to
            ' it below.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(51) {}
            ' Slot 0 is the plain read of the whole table. A new OleDbCommand starts with empty
            ' text and an empty Parameters collection, and the lines after each New fill those in.
            ' Nothing in this method opens the connection or runs any command. The text lists 51
            ' columns, the same set that slot 10 reads for a single key, but in a different order.
            ' A fill matches columns by name, so the order does not matter.
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            ' The command keeps whatever object Me.Connection returns here, and assigning it does
            ' not open anything. ExecuteNonQuery, ExecuteScalar and ExecuteReader need that
            ' connection open before they are called. A DataAdapter fill opens a closed connection
            ' itself and closes it again afterwards. No slot sets CommandTimeout, so each one uses
            ' the provider's default of 30 seconds, and that applies even to the wide joined reads
            ' below.
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns every column of every row, with no filter and no join, so rows flagged
            ' Deleted, NotCurrent or Ignore all come back. The CR LF pairs only split the text
            ' into lines, and the provider reads them as whitespace.
            Me._commandCollection(0).CommandText = "SELECT        idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, Snapped, TransType, AutoLunchValue, ptrDepartment, ptrShift, ptrLocation, ptrCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         TransTotal, DailyTotal, WeekTotal, RunningTotal, Deleted, Modified, Inserted, ptrAccessUser, [Note], StationName, ptrJob1, inptrPrevTrans, inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         NotCurrent, TimeAmount, DollarAmount, ModifiedDate, OnTimeStatus, LeaveUnSnapped, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         RegularTotal, [Ignore], OnTimeAmount, OutTransTotal, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            tblTransactions"
            ' Text means the string is sent as SQL as it stands, and the "?" marks are filled from
            ' Parameters in order.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Slot 1 writes new text into Note for one transaction. The note value comes first and
            ' the key second, because that is the order of the "?" marks in the SET and WHERE
            ' clauses.
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Only [Note] changes. Totals, flags, dates and pointers in the same row keep their
            ' values. If no row has the key, the statement affects zero rows and ExecuteNonQuery
            ' returns 0 without raising an error, so a caller that must know the write happened
            ' has to check that count.
            Me._commandCollection(1).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET                [Note] = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            ' Text is already the default CommandType of a new OleDbCommand, so this line and its
            ' copies below state the mode rather than change it.
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' WChar with size 255 limits the Note value sent to 255 characters. A longer string is
            ' cut to that length, not rejected.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Note", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Note", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The key is added second because its "?" is second in the text. When this parameter
            ' is bound to a DataRow, Original picks idxTransaction as loaded, so an in-memory edit
            ' to the key does not redirect the update.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 2 withdraws approval from one transaction. It takes two values: the approver
            ' number for ApprovedBy, then the key of the row.
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Sets Approved False but still writes ApprovedBy from the parameter, so the previous
            ' value is replaced rather than cleared. Command 39 uses the same parameter layout
            ' with Approved = True.
            Me._commandCollection(2).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET                Approved = False, ApprovedBy = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            ' Every one of the 52 slots uses CommandType Text. None calls a stored procedure or a
            ' saved query, so all the SQL that runs is the text written in this method.
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' ApprovedBy is bound as an 8-byte Double, so the column receives a number, and text
            ' such as a user name cannot be passed. Setting this parameter's Value to DBNull.Value
            ' writes NULL into ApprovedBy. That is the only way this command can empty the column.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApprovedBy", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ApprovedBy", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The key comes second to match the WHERE mark. If the two Add calls were swapped, the
            ' approver number would be compared with idxTransaction and the key written into
            ' ApprovedBy. No error would be raised, because both parameters are Double.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 3 takes one value, the transaction key, and writes the constant False into one
            ' column. No other column of the row is named in its SET clause.
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Clears Ignore and nothing else. The totals and the NULL inptrPrevTrans written by
            ' command 42 are not restored here. Backticks here and square brackets elsewhere both
            ' quote identifiers in this SQL dialect, and the two styles are interchangeable across
            ' these commands.
            Me._commandCollection(3).CommandText = "UPDATE `tblTransactions` SET  `Ignore` = False"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE (`idxTransaction` = ?) "
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' Like every key parameter in this array, the key travels as OleDbType.Double. Whole
            ' numbers up to 9007199254740992 are held exactly in a Double, so a key such as 1045
            ' arrives as 1045.0 and still matches its row.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 4 also takes only the key and writes a constant. The transaction key is
            ' therefore the only value a caller can send into this statement.
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Clears LeaveUnSnapped only; Snapped and CalcAsTransDate are untouched. Commands 40
            ' and 46 set this flag True, and command 51 sets it False while also setting Snapped.
            Me._commandCollection(4).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET               LeaveUnSnapped = False"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 5 is the one DELETE in this array, and no slot inserts. Every other write is an
            ' UPDATE whose WHERE clause picks a single row by idxTransaction equal to its last
            ' "?".
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Removes the row outright, unlike command 41, which only sets Deleted. After this no
            ' query here can find the row, including the single-row reads by key.
            Me._commandCollection(5).CommandText = "DELETE FROM tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            ' ExecuteNonQuery on slot 5 returns the number of rows removed, which is 0 when the
            ' key matched nothing. Running it twice with one key therefore returns 1 and then 0,
            ' and raises no error either time.
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            ' This key is named without the Original_ prefix used by the updates, but it binds the
            ' same way. Only its position counts.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 6 reads one profile's current transactions inside one company, with the
            ' profile, department, location, shift and company names attached. It takes three
            ' values: the profile id, the company id, and the company id again.
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Returns current rows (Deleted and NotCurrent both false) of one profile within one
            ' company, ordered by CalcAsTransDate rather than TransDate. A row passes the company
            ' test if either the transaction's own ptrCompany or the profile's ptrCompany matches.
            ' Each INNER JOIN drops any transaction whose department, location, shift or company
            ' pointer matches no row in that table, and no error is raised. The nested parentheses
            ' around the chained joins are required by this SQL dialect whenever more than one
            ' JOIN is chained. [Ignore], SuppressLunch, Deleted, NotCurrent, OnTimeAmount and
            ' OutTransTotal are not selected, so rows filled from this query leave those columns
            ' unset.
            Me._commandCollection(6).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.TimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount, tblProfile.NameLong, tblProfile.SnapToEnable, tblDepartment.NameDepartment, tblShift.NameShift, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation.NameLocation, tblTransactions.OT3Total, tblTransactions.OT2Total, tblTransactions.OT1Total, tblTransactions.LeaveUnSnapped, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ModifiedDate, tblTransactions.RegularTime, tblTransactions.RegularTotal, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.PR6, tblTransactions.PR5, tblTransactions.PR4, tblTransactions.PR6Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR5Total, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblProfile.idxProfile = ?) AND (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false) AND (tblTransactions.ptrCompany = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.ptrCompany = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            ' This parameter fills the first "?", the test on tblProfile.idxProfile. Its
            ' SourceColumn names a tblProfile column, which matters only when a DataRow supplies
            ' the value. A caller running the command directly sets Value itself, and an id that
            ' no profile has gives an empty result, not an error.
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' ptrCompany and ptrCompany1 both read source column ptrCompany, and the WHERE clause
            ' tests one against the transaction's company and the other against the profile's
            ' company. The caller must give both the same company id. Otherwise the OR compares
            ' against two different companies.
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' With the profile fixed, tblProfile.ptrCompany has one value for every row. Example:
            ' if profile 12 belongs to company 3, passing 12, 3, 3 returns all of profile 12's
            ' current rows whatever company each row records, as long as that company has a
            ' tblCompany row. If profile 12 belongs to company 5, only rows whose own ptrCompany
            ' is 3 come back.
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 7 drops the profile filter of slot 6, so the result spans every profile, and
            ' its only two "?" marks are both company ids.
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Same as command 6 without the profile filter: current rows of any profile within one
            ' company. Unlike command 6, it selects [Ignore] and SuppressLunch.
            Me._commandCollection(7).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.TimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount, tblProfile.NameLong, tblProfile.SnapToEnable, tblDepartment.NameDepartment, tblShift.NameShift, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation.NameLocation, tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.ModifiedDate, tblTransactions.RegularTotal, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Ignore], tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.SuppressLunch, tblTransactions.PR6, tblTransactions.PR5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR4, tblTransactions.PR6Total, tblTransactions.PR5Total, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false) AND (tblTransactions.ptrCompany = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.ptrCompany = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            ' Two "?" marks here, both meant for the same company id, as in command 6.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Example: company 3 in both keeps a transaction that records company 3, or whose
            ' profile belongs to company 3. A profile in company 3 whose transaction records
            ' company 5 appears here, but NameCompany shows company 5's name, because tblCompany
            ' is joined on the transaction's own ptrCompany.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 8 reads one profile's current transactions filtered by department.
            ' NameDepartment still comes from the transaction's own ptrDepartment, so a row let in
            ' through the profile's department can show a different department name.
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Same shape as command 6 with department in place of company. A row passes if either
            ' the transaction's or the profile's ptrDepartment matches. [Ignore] and SuppressLunch
            ' are not selected.
            Me._commandCollection(8).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.TimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount, tblProfile.NameLong, tblProfile.SnapToEnable, tblDepartment.NameDepartment, tblShift.NameShift, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation.NameLocation, tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.ModifiedDate, tblTransactions.RegularTotal, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.PR6, tblTransactions.PR5, tblTransactions.PR4, tblTransactions.PR6Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR5Total, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblProfile.idxProfile = ?) AND (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false) AND (tblTransactions.ptrDepartment = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.ptrDepartment = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            ' This parameter is filled with the profile id. Through the first join,
            ' tblProfile.idxProfile equals tblTransactions.ptrProfile, so the test picks that
            ' profile's transactions.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Profile id first, then the same department id for both of the next two "?" marks.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' If the two department values differ, for example 4 and 9, a row passes when its own
            ' department is 4 or its profile's department is 9. That set belongs to neither
            ' department alone. And because the profile is fixed, a profile assigned to department
            ' 9 lets every one of its current rows through.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 9 is slot 8 without the profile test. It gives every profile's current
            ' transactions for one department, ordered by CalcAsTransDate, with the lookup names
            ' joined.
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Department filter across all profiles, ordered by CalcAsTransDate. [Ignore] and
            ' SuppressLunch are included here.
            Me._commandCollection(9).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.TimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount, tblProfile.NameLong, tblProfile.SnapToEnable, tblDepartment.NameDepartment, tblShift.NameShift, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation.NameLocation, tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.ModifiedDate, tblTransactions.RegularTotal, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Ignore], tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.SuppressLunch, tblTransactions.PR6, tblTransactions.PR5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR4, tblTransactions.PR6Total, tblTransactions.PR5Total, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false) AND (tblTransactions.ptrDepartment = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.ptrDepartment = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            ' Pass the same department id to both parameters so that the OR tests one department.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Example: department 4 in both returns rows that record department 4, plus every
            ' current row of any profile assigned to department 4, whatever department those rows
            ' themselves record.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 10 is the single-row read. One key goes in, and that transaction's full
            ' 51-column set comes out, listed alphabetically. There are no joins, so a row whose
            ' department, shift, location, company or profile pointer matches nothing is still
            ' returned.
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Reads one row by key with every column, including Deleted and NotCurrent, and
            ' returns it whatever its flags. It returns no rows when the key does not exist.
            Me._commandCollection(10).CommandText = "SELECT        Approved, ApprovedBy, AutoLunchValue, CalcAsTransDate, DailyTotal, Deleted, DollarAmount, [Ignore], Inserted, LeaveUnSnapped, Modified, ModifiedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         NotCurrent, [Note], OT1, OT1Total, OT2, OT2Total, OT3, OT3Total, OnTimeAmount, OnTimeStatus, OutTransTotal, PR4, PR4Total, PR5, PR5Total, PR6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         PR6Total, RegularTime, RegularTotal, RunningTotal, Snapped, StationName, Status, SuppressLunch, TimeAmount, TransDate, TransTotal, TransType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         WeekTotal, idxTransaction, inptrModified, inptrPrevTrans, ptrAccessUser, ptrCompany, ptrDepartment, ptrJob1, ptrLocation, ptrProfile, ptrShift"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            ' This parameter uses the Current version rather than Original, unlike the updates,
            ' because nothing is written. A caller running the command directly simply sets Value
            ' to the key.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 11 is the location counterpart of slot 6. NameLocation shows the transaction's
            ' own location, which can differ from the one passed when the row got in through the
            ' profile's ptrLocation.
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Same shape as command 6 with location in place of company. It lists the OT and
            ' approval columns in a different order, which does not matter because a fill matches
            ' columns by name. [Ignore] and SuppressLunch are not selected.
            Me._commandCollection(11).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.TimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount, tblProfile.NameLong, tblProfile.SnapToEnable, tblDepartment.NameDepartment, tblShift.NameShift, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation.NameLocation, tblTransactions.OT3Total, tblTransactions.OT2Total, tblTransactions.OT1Total, tblTransactions.RegularTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.ModifiedDate, tblTransactions.RegularTotal, tblTransactions.OT2, tblTransactions.OT1, tblTransactions.OT3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ApprovedBy, tblTransactions.Approved, tblTransactions.PR6, tblTransactions.PR5, tblTransactions.PR6Total, tblTransactions.PR5Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR4, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblProfile.idxProfile = ?) AND (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false) AND (tblTransactions.ptrLocation = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.ptrLocation = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            ' This parameter is compared with tblProfile.idxProfile, as in slots 6, 8 and 16. A
            ' profile with no current rows, or with rows whose lookups all fail to join, gives an
            ' empty result.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Profile id first, then the same location id twice.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Passing DBNull.Value here makes the profile-side half of the OR unknown for every
            ' row. Only the transaction-side test against the other location parameter can then
            ' admit rows.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 12 returns every profile's current transactions that match a location on either
            ' side, ordered by CalcAsTransDate. It has two "?" marks and no profile filter.
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            ' Location filter across all profiles, including [Ignore] and SuppressLunch.
            Me._commandCollection(12).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.TimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount, tblProfile.NameLong, tblProfile.SnapToEnable, tblDepartment.NameDepartment, tblShift.NameShift, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation.NameLocation, tblTransactions.OT3Total, tblTransactions.OT2Total, tblTransactions.OT1Total, tblTransactions.RegularTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.ModifiedDate, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, tblTransactions.RegularTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Ignore], tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.SuppressLunch, tblTransactions.PR6, tblTransactions.PR5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR4, tblTransactions.PR6Total, tblTransactions.PR5Total, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false) AND (tblTransactions.ptrLocation = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.ptrLocation = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            ' Pass the same location id to both parameters.
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Example: location 2 in both returns rows recorded at location 2, plus rows of any
            ' profile assigned to location 2. Rows whose department, shift or company pointer
            ' matches no lookup row are still dropped by the joins.
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 13 returns all of one profile's transactions, flagged or not, with the
            ' profile's NameDisplay attached. Each row carries 70 aliased values, then
            ' NameDisplay, then the table's 51 columns under their own names: 122 columns in all.
            ' Expr18 here is Deleted, while in slot 18 it is Modified, so an alias does not name
            ' the same column across queries.
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            ' Returns every row of one profile with no Deleted or NotCurrent filter and no ORDER
            ' BY. Flagged rows come back, and the row order is not fixed. The same 35 columns come
            ' back twice under aliases (Expr1 to Expr35, then Expr36 to Expr70) and once more
            ' under their own names. Only the unaliased copies carry the real column names. Only
            ' tblProfile is joined, so a transaction with an unmatched department, shift, location
            ' or company is still returned. A transaction with an unmatched profile is not. The
            ' profile name comes from NameDisplay here, where the other joined queries use
            ' NameLong.
            Me._commandCollection(13).CommandText = "SELECT        tblTransactions.idxTransaction AS Expr1, tblTransactions.ptrProfile AS Expr2, tblTransactions.Status AS Expr3, tblTransactions.TransDate AS Expr4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.CalcAsTransDate AS Expr5, tblTransactions.OnTimeStatus AS Expr6, tblTransactions.Snapped AS Expr7, tblTransactions.TransType AS Expr8, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.AutoLunchValue AS Expr9, tblTransactions.ptrDepartment AS Expr10, tblTransactions.ptrShift AS Expr11, tblTransactions.ptrLocation AS Expr12, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrCompany AS Expr13, tblTransactions.TransTotal AS Expr14, tblTransactions.DailyTotal AS Expr15, tblTransactions.WeekTotal AS Expr16, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal AS Expr17, tblTransactions.Deleted AS Expr18, tblTransactions.Modified AS Expr19, tblTransactions.Inserted AS Expr20, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrAccessUser AS Expr21, tblTransactions.[Note] AS Expr22, tblTransactions.StationName AS Expr23, tblTransactions.ptrJob1 AS Expr24, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.inptrPrevTrans AS Expr25, tblTransactions.inptrModified AS Expr26, tblTransactions.NotCurrent AS Expr27, tblTransactions.TimeAmount AS Expr28, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount AS Expr29, tblTransactions.ModifiedDate AS Expr30, tblProfile.NameDisplay, tblTransactions.OT1Total AS Expr31, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OT2Total AS Expr32, tblTransactions.OT3Total AS Expr33, tblTransactions.LeaveUnSnapped AS Expr34, tblTransactions.RegularTime AS Expr35, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.idxTransaction AS Expr36, tblTransactions.ptrProfile AS Expr37, tblTransactions.Status AS Expr38, tblTransactions.TransDate AS Expr39, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.CalcAsTransDate AS Expr40, tblTransactions.OnTimeStatus AS Expr41, tblTransactions.Snapped AS Expr42, tblTransactions.TransType AS Expr43, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.AutoLunchValue AS Expr44, tblTransactions.ptrDepartment AS Expr45, tblTransactions.ptrShift AS Expr46, tblTransactions.ptrLocation AS Expr47, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrCompany AS Expr48, tblTransactions.TransTotal AS Expr49, tblTransactions.DailyTotal AS Expr50, tblTransactions.WeekTotal AS Expr51, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal AS Expr52, tblTransactions.Deleted AS Expr53, tblTransactions.Modified AS Expr54, tblTransactions.Inserted AS Expr55, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrAccessUser AS Expr56, tblTransactions.[Note] AS Expr57, tblTransactions.StationName AS Expr58, tblTransactions.ptrJob1 AS Expr59, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.inptrPrevTrans AS Expr60, tblTransactions.inptrModified AS Expr61, tblTransactions.DollarAmount AS Expr62, tblTransactions.NotCurrent AS Expr63, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.TimeAmount AS Expr64, tblTransactions.ModifiedDate AS Expr65, tblTransactions.LeaveUnSnapped AS Expr66, tblTransactions.OT1Total AS Expr67, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OT2Total AS Expr68, tblTransactions.OT3Total AS Expr69, tblTransactions.RegularTime AS Expr70, tblTransactions.idxTransaction, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, tblTransactions.OnTimeStatus, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeAmount, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.OutTransTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DailyTotal, tblTransactions.WeekTotal, tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrAccessUser, tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.inptrModified, tblTransactions.DollarAmount, tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, tblTransactions.[Ignore], tblTransactions.Approved, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ApprovedBy, tblTransactions.SuppressLunch, tblTransactions.PR4Total, tblTransactions.PR5Total, tblTransactions.PR6Total, tblTransactions.PR4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR5, tblTransactions.PR6"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblProfile.idxProfile = ?)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            ' The single "?" is compared with tblProfile.idxProfile. Through the join that is the
            ' same as filtering on tblTransactions.ptrProfile, except that a profile id with no
            ' tblProfile row returns nothing.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 14 takes one value, the profile id, and returns that profile's current rows
            ' with all five lookup names joined. TransDate is the only sort key, so rows with
            ' identical TransDate values come back in no fixed order relative to each other.
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            ' Returns current rows of one profile ordered by TransDate, whereas the company,
            ' department, location and shift queries order by CalcAsTransDate. All four lookup
            ' tables are inner-joined, so transactions with an unmatched pointer are left out. The
            ' join order differs from the other queries, but with INNER JOINs the order does not
            ' change the result. Deleted and NotCurrent are selected but are always false under
            ' this WHERE clause. OnTimeAmount and OutTransTotal are not selected.
            Me._commandCollection(14).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, tblTransactions.ptrShift, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.NotCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.TimeAmount, tblTransactions.DollarAmount, tblTransactions.ModifiedDate, tblTransactions.OnTimeStatus, tblTransactions.LeaveUnSnapped, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblProfile.NameLong, tblProfile.SnapToEnable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift.NameShift, tblLocation.NameLocation, tblDepartment.NameDepartment, tblCompany.NameCompany, tblTransactions.RegularTotal, tblTransactions.OT1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OT2, tblTransactions.OT3, tblTransactions.[Ignore], tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.SuppressLunch, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR5Total, tblTransactions.PR6Total, tblTransactions.PR4, tblTransactions.PR5, tblTransactions.PR6, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblTransactions.ptrProfile = ?) AND (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.TransDate"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            ' The text filters on tblTransactions.ptrProfile rather than tblProfile.idxProfile;
            ' through the join condition the two are equal.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 15 takes one value, the profile id. Example: a profile with 20 current rows,
            ' one of which points at a shift that has no tblShift row, gives 20 rows here and 19
            ' from slot 14.
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            ' Reads the same current rows of a profile as command 14, but without any joins. A
            ' transaction whose department, location, shift or company pointer matches nothing is
            ' returned here but dropped by command 14. The two can therefore return different row
            ' counts for the same profile. Every column is selected, ordered by TransDate.
            Me._commandCollection(15).CommandText = "SELECT Approved, ApprovedBy, AutoLunchValue, CalcAsTransDate, DailyTotal, Deleted, DollarAmount, [Ignore], Inserted, LeaveUnSnapped, Modified, ModifiedDate, NotCurrent, [Note], OT1, OT1Total, OT2, OT2Total, OT3, OT3Total, OnTimeAmount, OnTimeStatus, OutTransTotal, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total, RegularTime, RegularTotal, RunningTotal, Snapped, StationName, Status, SuppressLunch, TimeAmount, TransDate, TransTotal, TransType, WeekTotal, idxTransaction, inptrModified, inptrPrevTrans, ptrAccessUser, ptrCompany, ptrDepartment, ptrJob1, ptrLocation, ptrProfile, ptrShift FROM tblTransactions WHERE (ptrProfile = ?) AND (NotCurrent = False) AND (Deleted = False) ORDER BY TransDate"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            ' The id is compared with tblTransactions.ptrProfile directly. There is no tblProfile
            ' join, so transactions carrying a profile id that has no tblProfile row can still be
            ' returned here.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 16 is the shift counterpart of slot 6. NameShift reflects the transaction's own
            ' ptrShift, so a row admitted through the profile's shift can show another shift's
            ' name.
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            ' Same shape as command 6 with shift in place of company. [Ignore] and SuppressLunch
            ' are not selected.
            Me._commandCollection(16).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.TimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount, tblProfile.NameLong, tblProfile.SnapToEnable, tblDepartment.NameDepartment, tblShift.NameShift, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation.NameLocation, tblTransactions.OT3Total, tblTransactions.OT2Total, tblTransactions.OT1Total, tblTransactions.RegularTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.ModifiedDate, tblTransactions.RegularTotal, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.PR6, tblTransactions.PR5, tblTransactions.PR4, tblTransactions.PR6Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR5Total, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblProfile.idxProfile = ?) AND (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false) AND (tblTransactions.ptrShift = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.ptrShift = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            ' This parameter is the profile id, compared with tblProfile.idxProfile as in slots 6,
            ' 8 and 11.
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Profile id first, then the same shift id twice.
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' With the profile fixed, the profile-side test gives the same answer for every row.
            ' If the profile's ptrShift is 7 and 7 is passed twice, every current row of the
            ' profile passes, whatever shift each row records. Otherwise only rows that record
            ' shift 7 remain.
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 17 covers all profiles. Besides the Deleted and NotCurrent flags and the inner
            ' joins, the shift test is the only thing that narrows the rows it returns.
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            ' Shift filter across all profiles. Unlike the other filtered queries it has no ORDER
            ' BY, so the row order is not fixed.
            Me._commandCollection(17).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.TimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DollarAmount, tblProfile.NameLong, tblProfile.SnapToEnable, tblDepartment.NameDepartment, tblShift.NameShift, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation.NameLocation, tblTransactions.OT3Total, tblTransactions.OT2Total, tblTransactions.OT1Total, tblTransactions.RegularTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.ModifiedDate, tblTransactions.RegularTotal, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Ignore], tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.SuppressLunch, tblTransactions.PR6, tblTransactions.PR5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR4, tblTransactions.PR6Total, tblTransactions.PR5Total, tblTransactions.PR4Total"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false) AND (tblTransactions.ptrShift = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.ptrShift = ?)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            ' Pass the same shift id to both parameters.
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Example: shift 7 in both keeps every current row that records shift 7, plus every
            ' current row of any profile assigned shift 7. There is no ORDER BY, so a caller that
            ' needs the rows in date order must sort them after reading.
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 18 lists every current transaction in the table, with the profile, location,
            ' company, shift and department names. Each row has 32 aliased values, 6 lookup values
            ' and 49 plainly named columns, 87 in all. OnTimeAmount and OutTransTotal are not
            ' among them, so rows filled from this query leave those two unset.
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            ' Takes no parameters and returns every row of every profile that is neither Deleted
            ' nor NotCurrent, ordered by TransDate. The alias numbering jumps from Expr25 to
            ' Expr27, so code that reads by alias cannot assume a contiguous sequence. All four
            ' lookups are inner-joined, so unmatched pointers drop rows here as in the other
            ' joined queries.
            Me._commandCollection(18).CommandText = "SELECT        tblTransactions.idxTransaction AS Expr1, tblTransactions.ptrProfile AS Expr2, tblTransactions.Status AS Expr3, tblTransactions.TransDate AS Expr4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.CalcAsTransDate AS Expr5, tblTransactions.OnTimeStatus AS Expr6, tblTransactions.Snapped AS Expr7, tblTransactions.TransType AS Expr8, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.AutoLunchValue AS Expr9, tblTransactions.ptrDepartment AS Expr10, tblTransactions.ptrShift AS Expr11, tblTransactions.ptrLocation AS Expr12, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrCompany AS Expr13, tblTransactions.TransTotal AS Expr14, tblTransactions.DailyTotal AS Expr15, tblTransactions.WeekTotal AS Expr16, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RunningTotal AS Expr17, tblTransactions.Modified AS Expr18, tblTransactions.Inserted AS Expr19, tblTransactions.ptrAccessUser AS Expr20, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.[Note] AS Expr21, tblTransactions.StationName AS Expr22, tblTransactions.ptrJob1 AS Expr23, tblTransactions.inptrPrevTrans AS Expr24, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.inptrModified AS Expr25, tblTransactions.DollarAmount AS Expr27, tblTransactions.ModifiedDate AS Expr28, tblProfile.NameLong, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile.SnapToEnable, tblLocation.NameLocation, tblCompany.NameCompany, tblShift.NameShift, tblDepartment.NameDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OT3Total AS Expr29, tblTransactions.OT2Total AS Expr30, tblTransactions.OT1Total AS Expr31, tblTransactions.LeaveUnSnapped AS Expr32, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.RegularTime AS Expr33, tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.CalcAsTransDate, tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrDepartment, tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.DailyTotal, tblTransactions.WeekTotal, tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.ptrAccessUser, tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.inptrModified, tblTransactions.DollarAmount, tblTransactions.NotCurrent, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.RegularTotal, tblTransactions.OT1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.OT2, tblTransactions.OT3, tblTransactions.TimeAmount, tblTransactions.[Ignore], tblTransactions.Approved, tblTransactions.ApprovedBy, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.SuppressLunch, tblTransactions.PR4Total, tblTransactions.PR5Total, tblTransactions.PR6Total, tblTransactions.PR4, tblTransactions.PR5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblTransactions.PR6"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (tblTransactions.Deleted = false) AND (tblTransactions.NotCurrent = false)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY tblTransactions.TransDate"
            ' No parameters are added, matching the text, which has no "?".
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            ' Slots 19, 20, 21, 23 and 24 share one shape: COUNT(*) over tblTransactions with one
            ' pointer column equal to the single "?". ExecuteScalar on any of them returns the
            ' count as the first column of the only row.
            Me._commandCollection(19) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(19).Connection = Me.Connection
            ' Counts every transaction that points at the company, including rows flagged Deleted,
            ' NotCurrent or Ignore. A nonzero result therefore means some row still refers to it.
            ' COUNT(*) always returns one row, with 0 when nothing matches.
            Me._commandCollection(19).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM         tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (ptrCompany = ?)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            ' The company id is sent as a Double. Passing DBNull.Value makes the comparison
            ' unknown for every row, so the count comes back 0, the same answer as for a company
            ' that no transaction uses.
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 20 counts by department. Example: department 4 with 3 current rows and 2
            ' Deleted rows gives 5.
            Me._commandCollection(20) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(20).Connection = Me.Connection
            ' Same count for a department, with the same disregard for the Deleted, NotCurrent and
            ' Ignore flags.
            Me._commandCollection(20).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM         tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (ptrDepartment = ?)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 21 counts by location and has no joins. A location id that has no tblLocation
            ' row can therefore still report a nonzero count if transactions point at it.
            Me._commandCollection(21) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(21).Connection = Me.Connection
            ' Same count for a location, with the same disregard for the Deleted, NotCurrent and
            ' Ignore flags.
            Me._commandCollection(21).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM         tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (ptrLocation = ?)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 22 takes a person id, not a profile id. Its single "?" is compared with
            ' tblProfile.ptrPerson, so the count covers every profile that person holds.
            Me._commandCollection(22) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(22).Connection = Me.Connection
            ' Counts transactions across every profile that belongs to one person, whatever their
            ' Deleted or NotCurrent flags. Example: a person with two profiles holding 3 and 4
            ' transactions gives 7. The inner join to tblPerson drops profiles whose ptrPerson
            ' matches no person row.
            Me._commandCollection(22).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM         ((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                      tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                      tblPerson ON tblProfile.ptrPerson = tblPerson.idxPerson)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (tblProfile.ptrPerson = ?)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            ' A person with no profiles, or whose profiles have no transactions, gives 0. Rows are
            ' counted whatever their Deleted, NotCurrent or Ignore flags.
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrPerson", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrPerson", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 23 takes a profile id and reads tblTransactions alone. Unlike slot 22, it still
            ' counts rows for an id that has no tblProfile row.
            Me._commandCollection(23) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(23).Connection = Me.Connection
            ' Counts all rows of a profile regardless of flags. Command 36 counts only the rows
            ' with Deleted and NotCurrent both false, so the two can differ.
            Me._commandCollection(23).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM         tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (ptrProfile = ?)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 24 counts by shift. The wider spacing in its text has no effect on how it runs.
            Me._commandCollection(24) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(24).Connection = Me.Connection
            ' Same count for a shift, with flagged rows included.
            Me._commandCollection(24).CommandText = "SELECT        COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (ptrShift = ?)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 25 reads a narrow set of columns for one key. Through ExecuteScalar, a key with
            ' no row gives Nothing, while a row whose DollarAmount is NULL gives DBNull.Value. A
            ' caller must test for both before converting the result.
            Me._commandCollection(25) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(25).Connection = Me.Connection
            ' Read through ExecuteScalar, only DollarAmount, the first column, comes back. A fill
            ' sets only the 13 columns listed here.
            Me._commandCollection(25).CommandText = "SELECT DollarAmount, [Ignore], OnTimeAmount, OutTransTotal, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 26 counts current rows of one profile at one exact TransDate and Status.
            ' Example: two current rows at the same instant with Status 1 give 2 when 1 is passed
            ' and 0 when 2 is passed. A Deleted row at that instant is not counted.
            Me._commandCollection(26) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(26).Connection = Me.Connection
            ' Counts rows of one profile whose TransDate equals the given value exactly, with the
            ' given Status, that are neither Deleted nor NotCurrent. The Date parameter carries
            ' the time of day, so a value that differs by one second does not match. The "?" order
            ' is TransDate, Status, ptrProfile, following the WHERE clause.
            Me._commandCollection(26).CommandText = "SELECT        COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (TransDate = ?) AND (NotCurrent = False) AND (Deleted = False) AND (Status = ?) AND (ptrProfile = ?)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            ' The Date type passes the full date and time to compare against TransDate.
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Status is sent as a 32-bit Integer here, as in slot 47, so the value passed must lie
            ' between -2147483648 and 2147483647.
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Status", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Status", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The profile id is added last because its "?" is the third one in the WHERE clause.
            ' Adding the parameters in any other order would compare the profile id with TransDate
            ' or Status instead.
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 27 reads [Ignore] for one key. ExecuteScalar returns the stored flag boxed, or
            ' Nothing when the key has no row. Slots 3 and 42 are the statements in this array
            ' that write this flag.
            Me._commandCollection(27) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(27).Connection = Me.Connection
            ' Through ExecuteScalar only [Ignore], the first column, is returned.
            Me._commandCollection(27).CommandText = "SELECT [Ignore], Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 28 returns the department name of one transaction, found through its
            ' ptrDepartment, and it takes only the key.
            Me._commandCollection(28) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(28).Connection = Me.Connection
            ' Returns no row when the transaction's ptrDepartment matches no department, because
            ' the join is INNER. A scalar read of this query then gets Nothing.
            Me._commandCollection(28).CommandText = "SELECT     tblDepartment.NameDepartment"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM         (tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                      tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (tblTransactions.idxTransaction = ?)"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 29 is the same lookup for the shift name, joined on ptrShift, and it also takes
            ' only the key.
            Me._commandCollection(29) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(29).Connection = Me.Connection
            ' Returns no row when ptrShift matches no shift. A scalar read then gets Nothing
            ' rather than an empty name.
            Me._commandCollection(29).CommandText = "SELECT     tblShift.NameShift"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM         (tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                      tblShift ON tblTransactions.ptrShift = tblShift.idxShift)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (tblTransactions.idxTransaction = ?)"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 30 reads the Note text for one key. A NULL note comes back as DBNull.Value
            ' through ExecuteScalar, which is distinct from the Nothing returned for a key that
            ' has no row.
            Me._commandCollection(30) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(30).Connection = Me.Connection
            ' [Note] is aliased Expr1, so the result column is named Expr1, not Note. Read through
            ' ExecuteScalar, only this first column of the first row is returned.
            Me._commandCollection(30).CommandText = "SELECT [Note] AS Expr1, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 31 finds the profile a transaction belongs to from its key. Its scalar result
            ' is the value that the profile parameters of slots 14, 15, 23 and 36 compare with
            ' ptrProfile.
            Me._commandCollection(31) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(31).Connection = Me.Connection
            ' Through ExecuteScalar only ptrProfile, the first column, is returned.
            Me._commandCollection(31).CommandText = "SELECT ptrProfile, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, RegularTotal, [Ignore], OnTimeAmount, OutTransTotal, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 32 can return several rows when a profile has more than one current row at the
            ' same TransDate and TransType. Nothing in the query limits the result to one row, and
            ' a fill keeps every row it returns.
            Me._commandCollection(32) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(32).Connection = Me.Connection
            ' Reads the rows of one profile at an exact TransDate and TransType that are neither
            ' Deleted nor NotCurrent. The "?" order here is ptrProfile, TransDate, TransType,
            ' which differs from command 26's TransDate, Status, ptrProfile. Parameter setup
            ' cannot be copied between the two.
            Me._commandCollection(32).CommandText = "SELECT RegularTime, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (ptrProfile = ?) AND (TransDate = ?) AND (TransType = ?) AND (NotCurrent = False) AND (Deleted = False)"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The date is compared exactly, time included, as in slot 26. OleDbType.Date carries a
            ' floating-point day count whose fraction is the time of day, so one hour is 1/24 of a
            ' day, about 0.0417.
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' SmallInt is a 16-bit integer, so only TransType values from -32768 to 32767 can be
            ' passed.
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TransType", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TransType", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 33 reads Snapped for one key. Within this array, slots 40 and 46 write this
            ' flag False and slot 51 writes it True.
            Me._commandCollection(33) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(33).Connection = Me.Connection
            ' Through ExecuteScalar only Snapped, the first column, is returned.
            Me._commandCollection(33).CommandText = "SELECT Snapped, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 34 reads Status for one key. Slot 47 is the statement in this array that writes
            ' Status, so a read after it returns the Integer value passed there.
            Me._commandCollection(34) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(34).Connection = Me.Connection
            ' Through ExecuteScalar only Status, the first column, is returned.
            Me._commandCollection(34).CommandText = "SELECT Status, ModifiedDate, OnTimeStatus, LeaveUnSnapped, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, RegularTotal, [Ignore], OnTimeAmount, OutTransTotal, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 35 reads TimeAmount for one key. No UPDATE in this array sets TimeAmount.
            Me._commandCollection(35) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(35).Connection = Me.Connection
            ' Through ExecuteScalar only TimeAmount, the first column, is returned.
            Me._commandCollection(35).CommandText = "SELECT TimeAmount, [Ignore], OnTimeAmount, OutTransTotal, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 36 takes one profile id and applies the same test as slot 15, with no joins, so
            ' at any moment its count equals the number of rows slot 15 returns for that profile.
            Me._commandCollection(36) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(36).Connection = Me.Connection
            ' Counts only rows with Deleted and NotCurrent both false. Example: a profile with 10
            ' rows, 2 of them Deleted and 1 NotCurrent, gives 7 here and 10 from command 23.
            Me._commandCollection(36).CommandText = "SELECT        COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (ptrProfile = ?) AND (NotCurrent = False) AND (Deleted = False)"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 37 reads TransDate for one key. No slot here changes TransDate, and slot 40
            ' copies it into CalcAsTransDate.
            Me._commandCollection(37) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(37).Connection = Me.Connection
            ' Through ExecuteScalar only TransDate, the first column, is returned.
            Me._commandCollection(37).CommandText = "SELECT TransDate, DollarAmount, ModifiedDate, OnTimeStatus, LeaveUnSnapped, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, RegularTotal, [Ignore], OnTimeAmount, OutTransTotal, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 38 reads TransType for one key. Slot 32 filters on the same column and sends
            ' its value as a 16-bit SmallInt.
            Me._commandCollection(38) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(38).Connection = Me.Connection
            ' Through ExecuteScalar only TransType, the first column, is returned.
            Me._commandCollection(38).CommandText = "SELECT TransType, OnTimeStatus, LeaveUnSnapped, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, RegularTotal, [Ignore], OnTimeAmount, OutTransTotal, Approved, ApprovedBy, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total FROM tblTransactions WHERE (idxTransaction = ?)"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Slot 39 grants approval. It sets Approved True and stores the approver number given
            ' in the first "?".
            Me._commandCollection(39) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(39).Connection = Me.Connection
            ' Approval is a plain overwrite. Approving a row that is already approved replaces
            ' ApprovedBy with the new number and raises no conflict, because the WHERE clause
            ' tests only the key and never Approved.
            Me._commandCollection(39).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET                Approved = True, ApprovedBy = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            ' This parameter is laid out exactly like slot 2's, Double first and then the key.
            ' Code that fills one of the two commands can fill the other the same way.
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ApprovedBy", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ApprovedBy", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 40 takes only the key. The new CalcAsTransDate comes from the row's own
            ' TransDate, not from a parameter.
            Me._commandCollection(40) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(40).Connection = Me.Connection
            ' Sets CalcAsTransDate back to TransDate, Snapped to False and LeaveUnSnapped to True
            ' in one statement. Command 46 sets the same two flags but leaves CalcAsTransDate
            ' alone. Because most queries order by CalcAsTransDate, resetting it can move the row
            ' within their results.
            Me._commandCollection(40).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET                CalcAsTransDate = TransDate, Snapped = False, LeaveUnSnapped = True"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 41 takes only the key. Example: if the row was one of 10 rows of a current
            ' profile, slot 36 then gives one fewer for that profile while slot 23 gives the same
            ' count.
            Me._commandCollection(41) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(41).Connection = Me.Connection
            ' Flags the row Deleted and keeps it, unlike command 5, which removes it.
            ' inptrPrevTrans is cleared to NULL in the same statement. Every current-row query
            ' filters on Deleted = false, so the row drops out of those. It still shows in
            ' commands 0, 10 and 13 and in the counts of commands 19 to 24, which do not test
            ' Deleted.
            Me._commandCollection(41).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET                Deleted = true, inptrPrevTrans = NULL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 42 takes only the key, and every value it writes is a constant in the text.
            Me._commandCollection(42) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(42).Connection = Me.Connection
            ' Sets Ignore and writes -1000000 into nine columns: TransTotal, RunningTotal,
            ' DailyTotal, WeekTotal, RegularTotal, OT1Total, OT2Total, OT3Total and RegularTime.
            ' It also clears inptrPrevTrans to NULL. PR4Total, PR5Total and PR6Total are left as
            ' they were. The "- 1000000" with a space is a unary minus, the same value as
            ' -1000000. The row still appears in the current-row queries, because their WHERE
            ' clauses test Deleted and NotCurrent but never Ignore.
            Me._commandCollection(42).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET                [Ignore] = True, `TransTotal`= - 1000000, `RunningTotal` = - 1000000, `DailyTotal` = - 1000000, `WeekTotal` = - 1000000, `RegularTotal` = - 1000000, `OT1Total` = - 1000000, `OT2Total` = - 1000000, `OT3Total` = - 1000000, `RegularTime` = - 1000000, `inptrPrevTrans` = NULL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            ' Any sum that still includes such a row moves by -1000000 per row. For example,
            ' totals of 8 and 7.5 plus one marked row sum to -999984.5.
            Me._commandCollection(42).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 43 writes a number into inptrModified, taken from the first "?", for the row
            ' picked by the second.
            Me._commandCollection(43) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(43).Connection = Me.Connection
            ' Changes only inptrModified; NotCurrent keeps its value, unlike command 48. The "?"
            ' order is inptrModified, then the key.
            Me._commandCollection(43).CommandText = "UPDATE tblTransactions "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET inptrModified = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (idxTransaction = ?)"
            Me._commandCollection(43).CommandType = Global.System.Data.CommandType.Text
            ' inptrModified is bound as Double, like the keys. Passing DBNull.Value writes NULL
            ' into the column.
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("inptrModified", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "inptrModified", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 44 takes only the key and writes the constant 0 into one column.
            Me._commandCollection(44) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(44).Connection = Me.Connection
            ' Writes 0, not NULL as commands 41 and 42 do. A test for inptrPrevTrans IS NULL will
            ' not match rows set by this command, and a test for = 0 will not match rows set by
            ' the other two.
            Me._commandCollection(44).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET                inptrPrevTrans = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            Me._commandCollection(44).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 45 takes only the key. Example: after it runs, slot 36 for that profile drops
            ' by one, slot 23 stays the same, and slot 10 still returns the row.
            Me._commandCollection(45) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(45).Connection = Me.Connection
            ' Sets NotCurrent alone. The row then leaves every query that filters NotCurrent =
            ' false but is still counted by commands 19 to 24.
            Me._commandCollection(45).CommandText = "UPDATE    tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET              NotCurrent = true"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE     (idxTransaction = ?)"
            Me._commandCollection(45).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 46 takes only the key. Every value it writes is a constant.
            Me._commandCollection(46) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(46).Connection = Me.Connection
            ' Sets Snapped False and LeaveUnSnapped True but keeps CalcAsTransDate as it is.
            ' Command 40 sets the same flags and also resets the date to TransDate.
            Me._commandCollection(46).CommandText = "UPDATE `tblTransactions` SET  `Snapped` = False, `LeaveUnSnapped` = true"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE (`idxTransaction` = ?) "
            Me._commandCollection(46).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(46).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 47 writes a caller-given Status. Slot 26 counts rows by Status, so a row
            ' changed here moves from one Status count to another: changing a row from 1 to 2
            ' lowers the count for 1 by one and raises the count for 2 by one.
            Me._commandCollection(47) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(47).Connection = Me.Connection
            ' Sets Status from an Integer parameter. The value comes first and the key second.
            Me._commandCollection(47).CommandText = "UPDATE `tblTransactions` SET `Status` = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE (`idxTransaction` = ?) "
            Me._commandCollection(47).CommandType = Global.System.Data.CommandType.Text
            ' This parameter is a 32-bit Integer, so the value must fit between -2147483648 and
            ' 2147483647.
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Status", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Status", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 48 takes the number for inptrModified first and then the key. Running slots 43
            ' and 45 leaves the row in the same state as this one command, but in two statements,
            ' so a reader between them can see only half of the change.
            Me._commandCollection(48) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(48).Connection = Me.Connection
            ' Sets NotCurrent True and records inptrModified in one statement. Commands 43 and 45
            ' each change only one of the two.
            Me._commandCollection(48).CommandText = "UPDATE       tblTransactions"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SET                NotCurrent = True, inptrModified = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (idxTransaction = ?)"
            Me._commandCollection(48).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("inptrModified", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "inptrModified", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 49 writes one column from a caller-given Integer. Slots 34, 37 and 38 include
            ' OnTimeStatus in their column lists, so a fill from any of them shows the value
            ' written here.
            Me._commandCollection(49) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(49).Connection = Me.Connection
            ' Sets OnTimeStatus only, with the Integer value first and the key second.
            Me._commandCollection(49).CommandText = "UPDATE `tblTransactions` SET `OnTimeStatus` = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE (`idxTransaction` = ?) "
            Me._commandCollection(49).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OnTimeStatus", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OnTimeStatus", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(49).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slots 6, 7, 8, 9, 11, 12 and 16 sort by CalcAsTransDate. Writing a later value here
            ' therefore moves the row later in their results, while slots 14, 15 and 18, which
            ' sort by TransDate, keep it in place.
            Me._commandCollection(50) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(50).Connection = Me.Connection
            ' Changes CalcAsTransDate alone. Snapped and LeaveUnSnapped keep their values, unlike
            ' command 51, which sets all three.
            Me._commandCollection(50).CommandText = "UPDATE `tblTransactions` SET `CalcAsTransDate` = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE (`idxTransaction` = ?) "
            Me._commandCollection(50).CommandType = Global.System.Data.CommandType.Text
            ' The Date type passes both date and time into CalcAsTransDate.
            Me._commandCollection(50).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The key is added second because its "?" follows the date in the text.
            Me._commandCollection(50).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Slot 51 takes the new CalcAsTransDate and then the key. Example: for a row with
            ' TransDate 08:03, passing 08:00 keeps TransDate at 08:03, makes the row sort at 08:00
            ' in the CalcAsTransDate queries, and leaves Snapped reading True.
            Me._commandCollection(51) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(51).Connection = Me.Connection
            ' Writes the given CalcAsTransDate and sets Snapped True and LeaveUnSnapped False in
            ' one statement. These are the opposite flag values to commands 40 and 46. The "?"
            ' order is the date first, then the key.
            Me._commandCollection(51).CommandText = "UPDATE `tblTransactions` SET `CalcAsTransDate` = ?, `Snapped` = True, `LeaveUnSnapped` = False"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE (`idxTransaction` = ?) "
            Me._commandCollection(51).CommandType = Global.System.Data.CommandType.Text
            ' The date is sent with its time of day. A value given as a bare date is stored as
            ' midnight of that day, which changes where the row sorts.
            Me._commandCollection(51).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The key is bound as the Original version, as in every UPDATE here. When a DataRow
            ' supplies it, the update reaches the row as it was loaded, even if the key was edited
            ' in memory.
            Me._commandCollection(51).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxTransaction", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxTransaction", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
    End Class
    
End Namespace
