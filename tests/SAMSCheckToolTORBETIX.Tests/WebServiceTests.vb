Imports SAMSCheckToolTORBETIX

' The provincial web service through the program's own proxy, against the started stand-in: what one call
' stores, the next call's answer shows. Each test uses a school number of its own.
Public Class WebServiceTests
    ''' <summary>
    ''' Builds a one-table DataSet whose columns carry the given names, so each test can shape rows
    ''' the way the proxy call expects.
    ''' </summary>
    Private Function Table(ByVal ParamArray strColumns() As String) As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("Table1")
        For Each strColumn As String In strColumns
            ds.Tables(0).Columns.Add(strColumn)
        Next
        Return ds
    End Function

    <Fact> Public Sub EducatorsAndTheirLeaveCredits()
        ' Mod binds tighter than &, so a tick count ending in 12345678 gives "712345678"; the
        ' leading digit differs per test so no two tests share a school number.
        Dim strEmis As String = "7" & Now.Ticks Mod 100000000
        Dim svc As New ALTS.Service1
        Dim ds As DataSet = Table("PersalNumber", "FName", "SName")
        ds.Tables(0).Rows.Add("11111111", "Thabo", "Molefe")
        ds.Tables(0).Rows.Add("22222222", "Naledi", "Sethole")
        Assert.Equal(2, svc.UpdateEducatorInfo(ds, strEmis))
        ds.Tables(0).Rows(0)("FName") = "Thabang"
        ' Re-sending the same two Persal numbers with one name changed must update in place: the
        ' stored count below stays 2 and shows the new name.
        svc.UpdateEducatorInfo(ds, strEmis)
        Dim dtStored As DataTable = svc.GetEducatorInfo(strEmis).Tables(0)
        Assert.Equal(2, dtStored.Rows.Count)
        Assert.Equal("Thabang", dtStored.Select("PersalNumber = '11111111'")(0)("FName"))
        Dim dtCredits As DataTable = svc.GetLeaveCredits(strEmis).Tables(0)
        ' With two educators stored, the leave credits are expected to split evenly, half
        ' belonging to the second Persal number.
        Assert.Equal(dtCredits.Rows.Count / 2, dtCredits.Select("Persal = '22222222'").Length)
        Assert.Equal(Now.Year, CInt(dtCredits.Rows(0)("Year")))
        ' Appending "9" yields a school number nothing was stored under, so the lookup returns an
        ' empty table rather than failing.
        Assert.Empty(svc.GetEducatorInfo(strEmis & "9").Tables(0).Rows)
    End Sub

    <Fact> Public Sub LeaveAttendanceReversalAndMovement()
        Dim strEmis As String = "8" & Now.Ticks Mod 100000000
        Dim strBarcode As String = strEmis & "-1"
        Dim svc As New ALTS.Service1
        Dim dsLeave As DataSet = Table("BarcodeID", "PersalNumber", "LeaveType")
        dsLeave.Tables(0).Rows.Add(strBarcode, "11111111", "Sick")
        Dim dsAbsent As DataSet = Table("PersalNumber", "DateAbsent")
        dsAbsent.Tables(0).Rows.Add("22222222", "2026-12-02")
        Dim dsStored As DataSet = svc.UpdateAttandance(dsLeave, dsAbsent, strEmis, "2026-12-02")
        Assert.Equal(strBarcode, dsStored.Tables(0).Rows(0)("BarcodeID"))
        ' A barcode just stored reverses one record; an unknown barcode reverses none.
        Assert.Equal(1, svc.ReverseLeave(strBarcode, "Captured twice"))
        Assert.Equal(0, svc.ReverseLeave(strEmis & "-2", "Not there"))
        Assert.Equal(1, svc.UpdateEducatorMovement("11111111", "2026-12-31", "Resignation", strEmis))
    End Sub

    <Fact> Public Sub OrdersAreStoredThenDeleted()
        Dim strEmis As String = "9" & Now.Ticks Mod 100000000
        Dim svc As New ALTS.Service1
        Dim ds As DataSet = Table("ISBN", "QTY")
        ds.Tables(0).Rows.Add("9780000000001", "30")
        ds.Tables(0).Rows.Add("9780000000002", "12")
        ' Deleting before any upload removes nothing; after uploading LTSM orders, the stationery
        ' delete still finds none while DeleteOrder removes both rows.
        Assert.Equal(0, svc.DeleteOrder(strEmis))
        Assert.Equal(2, svc.UploadLTSMOrders(ds, strEmis))
        Assert.Equal(0, svc.DeleteStationeryOrder(strEmis))
        Assert.Equal(2, svc.DeleteOrder(strEmis))
    End Sub
End Class
