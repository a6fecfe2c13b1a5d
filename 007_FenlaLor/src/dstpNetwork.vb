''' <summary>
''' tpNetwork.mdb's typed DataSet and adapters are the ones of tpConvert2. Here they open this
''' program's tpNetworkConnectionString, which follows the data folder.
''' </summary>
Public Class dstpNetwork
    Inherits Global.tpConvert2.dstpNetwork
End Class

Namespace dstpNetworkTableAdapters

    ''' <summary>
    ''' Each adapter here adds only a constructor; its fill, update and query methods are those of
    ''' the tpConvert2 adapter it inherits.
    ''' </summary>
    Public Class tbl2700TableAdapter
        Inherits Global.tpConvert2.dstpNetworkTableAdapters.tbl2700TableAdapter
        Public Sub New()
            ' The inherited constructor runs first, so this assignment decides which database the
            ' adapter opens; the same line must stay in each adapter below.
            Connection.ConnectionString = My.Settings.tpNetworkConnectionString
        End Sub
    End Class

    Public Class tbl2830TableAdapter
        Inherits Global.tpConvert2.dstpNetworkTableAdapters.tbl2830TableAdapter
        Public Sub New()
            Connection.ConnectionString = My.Settings.tpNetworkConnectionString
        End Sub
    End Class

    Public Class tbl4520TableAdapter
        Inherits Global.tpConvert2.dstpNetworkTableAdapters.tbl4520TableAdapter
        Public Sub New()
            Connection.ConnectionString = My.Settings.tpNetworkConnectionString
        End Sub
    End Class

    Public Class tblSysTableAdapter
        Inherits Global.tpConvert2.dstpNetworkTableAdapters.tblSysTableAdapter
        Public Sub New()
            Connection.ConnectionString = My.Settings.tpNetworkConnectionString
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the adapters above, the manager adds nothing and sets no connection string of its
    ''' own.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Global.tpConvert2.dstpNetworkTableAdapters.TableAdapterManager
    End Class

End Namespace
