Imports Xunit

''' <summary>A "+" (time against shift) punch of the old Trans.trn, converted from the converter's start.</summary>
Public Class TimeAgainstShiftTests

    <Fact>
    Public Sub Convert_StoresTheTimeAgainstShiftPunch_AndSetsUpTblSystem()
        ' This run is made here with its one punch line and disposed when the Using block ends,
        ' separate from the shared fixture of ConvertTests.
        Using run As New ConversionRun("0001+               12/04/08    70150000" & vbCrLf)
            Assert.DoesNotContain("Error on Record", run.Output)
            ' TransDate reads as 'yyyy-MM-dd hh:mm:ss' text, so LIKE on the date prefix finds the
            ' Dec 4 record whatever its time.
            Assert.Equal({"1|2|450"}, run.Column("TPData.mdb", "SELECT p.UserID || '|' || t.Status || '|' || t.TimeAmount FROM tblTransactions t JOIN tblProfile p ON p.idxProfile = t.ptrProfile WHERE t.TransDate LIKE '2008-12-04%'"))
            Assert.Equal({"4.1"}, run.Column("TPData.mdb", "SELECT DBVersion FROM tblSystem"))
        End Using
    End Sub

End Class
