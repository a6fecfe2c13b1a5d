' Constructors for a payroll profile form: one takes a tree view, a node, an index and parent and
' list indices and stores them; the other stores only the index and leaves the tree-related fields
' unset.
Partial Public Class AddOrEditPayrollProfile
    Inherits System.Windows.Forms.Form

    Private versionName As Integer = 1
    Private payRate As Double = 0

    ''' <summary>
    ''' The sixteen uppercase hexadecimal digits, 0 through F.
    ''' </summary>
    Private listLegalHex() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"}

    Public Sub New(ByVal inIdx As Double, ByVal inIdxList As Integer, ByVal inIdxParent As Double, ByRef t As System.Windows.Forms.TreeView, ByRef n As System.Windows.Forms.TreeNode)
        MyBase.new()
        InitializeComponent()
        idx = inIdx
        tvProfiles = t
        currNode = n
        idxParent = inIdxParent
        idxInListParent = inIdxList
    End Sub

    Public Sub New(ByVal inIdx As Double)
        MyBase.new()
        InitializeComponent()
        idx = inIdx
    End Sub


End Class
