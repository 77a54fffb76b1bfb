Imports Fennoren.Web.Help

''' <summary>
''' Writes the test bills into the database: bill IS45 of store 11 (brand name set) to store
''' 12, with billed items 1 and 2 and item 2's components written first, and bill IS46 of
''' store 12 (no brand name) to no store.
''' </summary>
Public Class BillDatabase

    Public Shared ReadOnly BillDate As New Date(2026, 3, 5)

    Public Sub New()
        For Each Table As String In {"BillDetail", "BillHeader", "Store"}
            Exec("DELETE FROM " & Table & " WHERE StoreCode IN (@p0, @p1)", 11, 12)
        Next
        Exec("DELETE FROM Setup WHERE SetupID = @p0", 1)
        Exec("INSERT INTO Setup (SetupID, ClientName, Information) VALUES (@p0, @p1, @p2)", 1, "North Star", "Telva Lio")
        For Each Store As Object() In {
                New Object() {11, "Anna Nagar Stores", "North Star Jewels", "12 Main St", "Block B", "", "Chennai", "600040", "044-2626", "044-2627", "", "33AAA", "CST-11", 2},
                New Object() {12, "Town Hall Branch", "", "5 Hall Rd", "", "Near Park", "Madurai", "625001", "", "", "98400 12345", "33BBB", "CST-12", 3}}
            Exec("INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, Address3, CityName, Pincode, LandLine, Fax, Mobile, TINNumber, CSTNumber, Precision) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13)", Store)
        Next
        Exec("INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, CustomerCode, BillAmount, OrderReference, AdditionalInformation, ROD) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
             11, BillDate, "IS", 45, 12, 1234.5D, "PO12;05/03", "Urgent transfer", 0.25D)
        Exec("INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, CustomerCode, BillAmount) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
             12, BillDate, "IS", 46, 0, 100D)
        For Each Item As Object() In {
                New Object() {11, 45, 3, 2, "Chain", 8D, 1D, 500D, 500D, 5D, 25D, 525D},
                New Object() {11, 45, 4, 2, "Pendant", 2D, 1D, 300D, 300D, 5D, 15D, 315D},
                New Object() {11, 45, 1, 1, "Gold Ring", 4.5D, 2D, 150.5D, 301D, 5D, 15.05D, 316.05D},
                New Object() {11, 45, 2, 2, "Necklace Set", 10D, 1D, 800D, 800D, 5D, 40D, 840D},
                New Object() {12, 46, 1, 1, "Silver Coin", 10D, 1D, 100D, 100D, 0D, 0D, 100D}}
            Exec("INSERT INTO BillDetail (StoreCode, BillDate, BillSeries, BillNumber, SNo, BilledSNo, ProductFullName, Weight, Quantity, Rate, BillAmount, Tax, TaxAmount, TransactionAmount) VALUES (@p0, @p1, 'IS', @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)",
                 Item(0), BillDate, Item(1), Item(2), Item(3), Item(4), Item(5), Item(6), Item(7), Item(8), Item(9), Item(10), Item(11))
        Next
    End Sub

    Private Shared Sub Exec(ByVal Sql As String, ByVal ParamArray Values() As Object)
        Using Con As DbConnection = Helper.GetConnection()
            Con.Open()
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = Sql
            For i As Integer = 0 To Values.Length - 1
                Dim Param As DbParameter = Cmd.CreateParameter()
                Param.ParameterName = "p" & i
                Param.Value = Values(i)
                Cmd.Parameters.Add(Param)
            Next
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
