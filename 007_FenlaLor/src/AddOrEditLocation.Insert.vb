Namespace DSSetupTableAdapters

    ' The direct Insert that AddOrEditLocation calls, on the adapter's own InsertCommand.
    Partial Public Class tblLocationTableAdapter

        ''' <summary>
        ''' Sets the four InsertCommand parameters by position (0 key, 1 name, 2 sort priority, 3
        ''' deleted flag) and returns the count that ExecuteNonQuery reports.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal idxLocation As Double, ByVal NameLocation As String, ByVal SortPriority As Global.System.Nullable(Of Integer), ByVal Deleted As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(idxLocation, Double)
            ' A Nothing name is sent as DBNull, so the column is written as a database null. A
            ' SortPriority without a value is handled the same way below.
            If (NameLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NameLocation, String)
            End If
            If (SortPriority.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SortPriority.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Deleted, Boolean)
            ' The state is captured before any Open, so the Finally closes only a connection that
            ' this call opened. A connection the caller left open stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                ' The Finally still runs if ExecuteNonQuery throws, so a connection opened here is
                ' not left open by a failed insert.
                Return Me.Adapter.InsertCommand.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

    End Class

End Namespace
