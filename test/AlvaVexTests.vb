Imports System.Reflection
Imports Fennoren.Web.Help

Public Class AlvaVexTests
    Implements IClassFixture(Of BillDatabase)

    <Fact>
    Public Sub PrintsTheSendingStoreHeader()
        Dim Text As String = TestSite.Print(11, 45)
        Assert.StartsWith("North Star Jewels" & vbNewLine & "/shopaid/logo/NorthStar/billlogo.jpg" & vbNewLine &
                          "12 Main St, Block B" & vbNewLine & "Chennai - 600040" & vbNewLine & "Phone : 044-2626  Fax : 044-2627" & vbNewLine & vbNewLine &
                          "TIN No    : | 33AAA | TAX INVOICE | Bill No    : | IS45" & vbNewLine &
                          "CST No   : | CST-11 |  | Date       : | 05/03/2026" & vbNewLine, Text)
        Assert.Contains("| For North Star Jewels", Text)
    End Sub

    <Fact>
    Public Sub PrintsTheReceivingStore()
        Assert.Contains("To" & vbNewLine & "Town Hall Branch" & vbNewLine & vbNewLine & "5 Hall Rd" & vbNewLine & "Near Park" & vbNewLine & "Madurai - 625001" & vbNewLine &
                        "Contact No   :" & vbNewLine & "98400 12345" & vbNewLine & "TIN No     :" & vbNewLine & "33BBB" & vbNewLine & vbNewLine & "CST No    :" & vbNewLine & "CST-12" & vbNewLine, TestSite.Print(11, 45))
    End Sub

    <Fact>
    Public Sub PrintsTheStoreNameWithoutBrandAndNoReceivingStoreForCustomerCodeZero()
        Dim Text As String = TestSite.Print(12, 46)
        Assert.StartsWith("Town Hall Branch" & vbNewLine, Text)
        Assert.Contains("| For Town Hall Branch", Text)
        Assert.Contains("To" & vbNewLine & "Contact No   :" & vbNewLine & "TIN No     :" & vbNewLine & "CST No    :" & vbNewLine, Text)
    End Sub

    <Fact>
    Public Sub PrintsItemLinesWithComponentsNumberedFromTheirBilledItem()
        Assert.Contains("1 | Gold Ring | 4.5 | 2 | 150.50 | 301 | 5.00 | 15.05 | 316.05" & vbNewLine &
                        "2 | Necklace Set | 10 | 1 | 800.00 | 800 | 5.00 | 40.00 | 840.00" & vbNewLine &
                        "2.1 | Chain | 8 | 1 | 500.00 | 500 | 5.00 | 25.00 | 525.00" & vbNewLine &
                        "2.2 | Pendant | 2 | 1 | 300.00 | 300 | 5.00 | 15.00 | 315.00" & vbNewLine, TestSite.Print(11, 45))
    End Sub

    <Fact>
    Public Sub PrintsTheTotals()
        Assert.Contains(" | 5.00 |  | 1901.00 |  | 95.05 | 1996.05" & vbNewLine & "Round Off" & vbNewLine & "0.25" & vbNewLine &
                        "Total | 5.00 | 1901.00 |  | 95.05 | 1234.50" & vbNewLine &
                        "Amount(In Words) | Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only" & vbNewLine &
                        "Remarks | Urgent transfer" & vbNewLine, TestSite.Print(11, 45))
    End Sub

    <Fact>
    Public Sub PrintsTheStoresOwnTermsOverTheSharedOnesAndTheDesignedTermsWithoutEither()
        Dim Terms As String = Path.Combine(TestSite.Folder, "shopaid", "ispages", "bills", "TelvaLio", "Terms")
        Directory.CreateDirectory(Terms)
        File.WriteAllText(Path.Combine(Terms, "11.rtf"), "{\rtf1\ansi Terms of store 11\par}")
        File.WriteAllText(Path.Combine(Terms, "Terms.rtf"), "{\rtf1\ansi Shared terms\par}")
        Assert.EndsWith("Company Seal With Signature" & vbNewLine & "Terms of store 11" & vbNewLine, TestSite.Print(11, 45))
        Assert.EndsWith("Company Seal With Signature" & vbNewLine & "Shared terms" & vbNewLine, TestSite.Print(12, 46))
        Directory.Delete(Terms, True)
        Assert.EndsWith("Company Seal With Signature" & vbNewLine & "Goods once transferred are accounted to the receiving store." & vbNewLine, TestSite.Print(12, 46))
    End Sub

    <Fact>
    Public Sub RaisesTheProcedureTextAndClosesTheConnectionWhenNoBillIsFound()
        Dim Bill As New AlvaVex With {.StoreCode = 11, .TransactionDate = BillDatabase.BillDate, .TransactionSeries = "IS", .TransactionNumber = 99}
        Dim Problem As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Bill.CreatePrint())
        Assert.Equal("Error At : 5     Error : Bill not found - ssp_BillCopyHeader4Print", Problem.Message)
        Dim Con As DbConnection = GetType(AlvaVex).GetField("Con", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Bill)
        Assert.Equal(ConnectionState.Closed, Con.State)
    End Sub

    <Fact>
    Public Sub WritesAmountsInWordsWithIndianGrouping()
        Assert.Equal("Rupees One Lakh Twenty Thousand and Fifty Paise Only", Helper.AmountInWords("120000.50"))
        Assert.Equal("Rupees Twelve Crore Thirty Four Lakh Fifty Six Thousand Seven Hundred Eighty Nine Only", Helper.AmountInWords("123456789"))
        Assert.Equal("Rupees Zero and Five Paise Only", Helper.AmountInWords("0.05"))
        Assert.Equal("", Helper.AmountInWords(" "))
    End Sub

End Class
