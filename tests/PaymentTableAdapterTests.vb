''' <summary>
''' Runs PaymentTableAdapter against the stored Payment table: first its direct Insert, Update and
''' Delete calls, then a batch Update of an edited DataSet, then the inputs it must refuse. Stored
''' reads the table back as sorted, pipe-joined rows whose PaymentID starts with a given prefix, so
''' the J and E tests each see only their own rows. The expected arrays hold only when no such rows
''' are left in the table from before.
''' </summary>
Public Class PaymentTableAdapterTests

    Private Shared Function Values(ByVal row As Payment_DBDataSet.PaymentRow) As String
        ' DBNull shows as null, so J2, inserted with Nothing, reads J2|INV2|200|null|null|null.
        Return String.Join("|", row.ItemArray.Select(Function(v) If(v Is DBNull.Value, "null", CStr(v))))
    End Function

    Private Shared Function Stored(ByVal prefix As String) As String()
        Return New PaymentTableAdapter().GetData().Where(Function(r) r.PaymentID.StartsWith(prefix)).Select(AddressOf Values).OrderBy(Function(v) v).ToArray()
    End Function

    <Fact>
    Public Sub PaymentsAreInsertedReadChangedAndDeleted()
        Dim adapter As New PaymentTableAdapter()
        Assert.Equal(1, adapter.Insert("J1", "INV1", 100, 60, 40, "2026-12-01"))
        Assert.Equal(1, adapter.Insert("J2", "INV2", 200, Nothing, Nothing, Nothing))
        Assert.Equal({"J1|INV1|100|60|40|2026-12-01", "J2|INV2|200|null|null|null"}, Stored("J"))
        Dim ds As New Payment_DBDataSet()
        Assert.True(adapter.Fill(ds.Payment) >= 2)
        Assert.Equal(60, ds.Payment.FindByPaymentID("J1").AmtReceived)
        Assert.True(ds.Payment.FindByPaymentID("J2").IsReceivedDateNull())

        ' New values come first, then the row's original values; the shorter overload in the next
        ' call takes no new PaymentID.
        Assert.Equal(1, adapter.Update("J1", "INV1", 100, 100, 0, "2026-12-05", "J1", "INV1", 100, 60, 40, "2026-12-01"))
        Assert.Equal(1, adapter.Update("INV2", 200, 50, 150, "2026-12-06", "J2", "INV2", 200, Nothing, Nothing, Nothing))
        Assert.Equal({"J1|INV1|100|100|0|2026-12-05", "J2|INV2|200|50|150|2026-12-06"}, Stored("J"))
        Assert.Equal(1, adapter.Delete("J1", "INV1", 100, 100, 0, "2026-12-05"))
        Assert.Equal({"J2|INV2|200|50|150|2026-12-06"}, Stored("J"))

        adapter.Insert("J3", "INV3", 300, 0, 300, "2026-12-07")
        adapter.Fill(ds.Payment)
        ds.Payment.FindByPaymentID("J2").Delete()
        ds.Payment.FindByPaymentID("J3").AmtReceived = 300
        ds.Payment.FindByPaymentID("J3").DueAmt = 0
        ds.Payment.AddPaymentRow("J4", "INV4", 400, 400, 0, "2026-12-08")
        ' Three changes: J2 deleted, J3 modified, J4 added.
        Assert.Equal(3, adapter.Update(ds))
        Assert.Equal(ds.Payment.Where(Function(r) r.PaymentID.StartsWith("J")).Select(AddressOf Values).OrderBy(Function(v) v).ToArray(), Stored("J"))
        Assert.Equal({"J3|INV3|300|300|0|2026-12-07", "J4|INV4|400|400|0|2026-12-08"}, Stored("J"))
    End Sub

    <Fact>
    Public Sub MissingKeysStaleRowsAndDuplicateKeysAreRefused()
        Dim adapter As New PaymentTableAdapter()
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, "INV", 1, 1, 0, "d"))
        adapter.Insert("E1", "INV1", 100, 0, 100, "2026-12-01")
        Dim table = adapter.GetData()
        adapter.Update("INV1", 100, 100, 0, "2026-12-02", "E1", "INV1", 100, 0, 100, "2026-12-01")
        table.FindByPaymentID("E1").DueAmt = 50
        ' The table was read before the update above changed E1, so its original values no longer
        ' match, no row is affected and the adapter raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
        Dim duplicate = Assert.Throws(Of SqlException)(Function() adapter.Insert("E1", "INV9", 9, 9, 0, "d"))
        Assert.Contains("UNIQUE", duplicate.Message)
        Assert.Equal({"E1|INV1|100|100|0|2026-12-02"}, Stored("E"))
    End Sub
End Class
