Imports Cylaza.Mediware.CAS.Domain

''' <summary>The rules the page's jobs rest on, against the throwaway database.</summary>
Public Class RemittanceRulesTests

    ''' <summary>
    ''' Each test builds its own instance, so these business-logic calls always run against the
    ''' database that the constructor has just reset.
    ''' </summary>
    Private ReadOnly remittances As New EClaimRemittanceBLL()

    Public Sub New()
        ' xUnit creates a new class instance for every test, so this reset runs before each test,
        ' and no test sees rows stored by another.
        TestDb.Reset()
    End Sub

    Private Function Search(Optional ByVal remId As String = "", Optional ByVal fileName As String = "", Optional ByVal fromDate As Date = Nothing,
                            Optional ByVal toDate As Date = Nothing, Optional ByVal basedOn As String = "TPA", Optional ByVal payerCode As String = "",
                            Optional ByVal payerName As String = "") As String()
        ' Passes empty strings for the two trailing filters and keeps only the FILENAME column in
        ' row order, so the assertions below compare both which files match and their order.
        Return remittances.GetRemitanceDetails(remId, fileName, fromDate, toDate, basedOn, payerCode, payerName, "", "").
            Rows.Cast(Of DataRow)().Select(Function(row) row("FILENAME").ToString()).ToArray()
    End Function

    <Fact>
    Public Sub A_file_already_stored_from_the_same_sender_is_refused_whole()
        Assert.Equal("", Store("upload/RA-INS001-manual.xml"))
        ' Storing the same file a second time returns the refusal text rather than an empty
        ' string, and the counts below show the second attempt added nothing.
        Assert.Equal("File RA-INS001-manual.xml from INS001 is already loaded", Store("upload/RA-INS001-manual.xml"))
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM remittance")))
        Assert.Equal(3L, CLng(Scalar("SELECT count(*) FROM remittance_line")))
    End Sub

    <Fact>
    Public Sub A_remittance_sums_net_and_paid_and_rejects_the_difference()
        Store("upload/RA-INS001-manual.xml")
        Dim row As DataRow = remittances.GetRemitanceDetails("", "", Nothing, Nothing, "TPA", "", "", "", "").Rows(0)
        ' REJ is NETAMT minus PAIDAMT, so 340 - 300 = 40. REC_COUNT is 2 even though the stored
        ' file has three remittance_line rows.
        Assert.Equal(New Decimal() {1, 340, 300, 40, 2}, {CDec(row("Slno")), CDec(row("NETAMT")), CDec(row("PAIDAMT")), CDec(row("REJ")), CDec(row("REC_COUNT"))})
        Assert.Equal("20/11/2026 08:30", row("TRANS_DATE"))
    End Sub

    <Fact>
    Public Sub A_transaction_date_without_a_time_is_stored_as_that_day()
        Dim file As String = Path.Combine(Path.GetTempPath(), "RA-INS001-date-only.xml")
        ' Builds a temporary copy of the upload in which the transaction date loses its time part.
        IO.File.WriteAllText(file, IO.File.ReadAllText(Path.Combine(DataDir, "upload", "RA-INS001-manual.xml")).Replace("20/11/2026 08:30", "20/11/2026"))
        Assert.Equal("", Store(file))
        Assert.Equal("20/11/2026 00:00", remittances.GetRemitanceDetails("", "", Nothing, Nothing, "TPA", "", "", "", "").Rows(0)("TRANS_DATE"))
    End Sub

    <Fact>
    Public Sub Search_filters_by_number_file_name_and_transaction_dates()
        Store("inbox/RA-INS001-3.xml")
        Store("inbox/RA-TPA001-1.xml")
        Store("inbox/RA-TPA001-2.xml")

        ' The second file stored answers to number 2.
        Assert.Equal({"RA-TPA001-1.xml"}, Search(remId:="2"))
        ' The lower-case "tpa001" still matches the upper-case names, so the file-name filter
        ' ignores case.
        Assert.Equal({"RA-TPA001-1.xml", "RA-TPA001-2.xml"}, Search(fileName:="tpa001"))
        ' The date literals are month/day. Giving the same day as both bounds keeps only the file
        ' dated that day.
        Assert.Equal({"RA-TPA001-1.xml"}, Search(fromDate:=#10/28/2026#, toDate:=#10/28/2026#))
        Assert.Equal({"RA-TPA001-1.xml", "RA-TPA001-2.xml"}, Search(fromDate:=#10/20/2026#))
        ' An upper bound of 31 October keeps the earlier two files and excludes the third.
        Assert.Equal({"RA-INS001-3.xml", "RA-TPA001-1.xml"}, Search(toDate:=#10/31/2026#))
    End Sub

    <Fact>
    Public Sub Search_filters_by_the_payer_of_the_chosen_type_as_sender()
        Store("inbox/RA-INS001-3.xml")
        Store("inbox/RA-TPA001-1.xml")

        Assert.Equal({"RA-TPA001-1.xml"}, Search(basedOn:="TPA", payerCode:="TPA001"))
        ' The payer code is matched only against payers of the chosen type, so a third-party code
        ' under INSURANCE finds nothing.
        Assert.Empty(Search(basedOn:="INSURANCE", payerCode:="TPA001"))
        Assert.Equal({"RA-INS001-3.xml"}, Search(basedOn:="INSURANCE", payerName:="test insurance"))
    End Sub

    <Fact>
    Public Sub Detail_lines_join_the_hospital_claims_and_denial_texts()
        Store("upload/RA-INS001-manual.xml")
        Dim lines As DataTable = remittances.Getloadremitance(1)

        Dim rows = lines.Rows.Cast(Of DataRow)().Select(Function(row) String.Join("|", row("Module"), row("BillNo"), row("Billdate"), row("DenialCode"), row("Denialdesc"), row("Rej"))).ToArray()
        ' The third row is blank apart from a zero rejection. A denial line can also carry 0.00
        ' rejected.
        Assert.Equal({"OP|B-1|01/11/2026|AUTH-001|Prior approval required|40.00", "OP|B-1|01/11/2026|MNEC-003|Not clinically indicated|0.00", "|||||0.00"}, rows)
        ' Even the blank row carries the header's file name and record count.
        Assert.Equal({"RA-INS001-manual.xml", "2"}, {lines.Rows(2)("FILENAME").ToString(), lines.Rows(2)("REC_COUNT").ToString()})
        ' The line net amounts add up to the header NETAMT of 340.
        Assert.Equal(340D, CDec(lines.Compute("sum(Netamount)", "")))
    End Sub

    <Fact>
    Public Sub The_hospital_is_the_signed_in_one_only_where_the_installation_runs_several()
        Assert.Equal("MF1234", remittances.Gethossenderid(New EClaimBLL().GetMultihosp(), "H02").Rows(0)("HOC_senderid"))
        ' Turns the multi-hospital setting on for the rest of this test only, since the next test
        ' starts from a reset database.
        Scalar("UPDATE eclaim_settings SET param_value = 'Y' WHERE param_name = 'MultiHospital'")
        Assert.Equal("MF5678", remittances.Gethossenderid(New EClaimBLL().GetMultihosp(), "H02").Rows(0)("HOC_senderid"))
        Assert.Equal("Second Hospital", remittances.GetHospitalAddr("Y", "H02").Rows(0)("HOC_NAME"))

        Store("upload/RA-INS001-manual.xml", "Y", "H02")
        ' Distinct yields the blank bill number first and then B-2. Loading for H02 therefore
        ' picks that hospital's claims, not B-1.
        Assert.Equal("|B-2", String.Join("|", remittances.Getloadremitance(1).Rows.Cast(Of DataRow)().Select(Function(row) row("BillNo")).Distinct()))
    End Sub

    <Fact>
    Public Sub Settings_and_users_that_are_missing_come_back_empty()
        Assert.Empty(New EClaimBLL().GetParmval("NoSuchSetting").Rows)
        Assert.Equal("", remittances.GetUsername("nobody"))
        Assert.Equal("Test User", remittances.GetUsername("u1"))
    End Sub

    <Theory>
    <InlineData("05/11/2026", True)>
    <InlineData("31/02/2026", False)>
    <InlineData("2026-11-05", False)>
    Public Sub Dates_are_valid_only_as_dd_MM_yyyy(ByVal text As String, ByVal valid As Boolean)
        ' An empty result means valid. 31 February fails as an impossible date, and the ISO text
        ' fails because of its layout.
        Assert.Equal(valid, New ClassDbFunctions().Datevalidnew(text, "") = "")
    End Sub

End Class
