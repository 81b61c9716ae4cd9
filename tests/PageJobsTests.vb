''' <summary>Each job of the page, through HTTP against the running site, as a browser posts it.</summary>
Public Class PageJobsTests

    Public Sub New()
        TestDb.Reset()
        File.Delete(Path.Combine(SiteClient.Inbox, "downloaded.lst"))
    End Sub

    ''' <summary>
    ''' Reads the arguments as alternating key and value, and a later duplicate key overwrites an
    ''' earlier one. An odd count throws at pairs(i + 1).
    ''' </summary>
    Private Shared Function Values(ParamArray pairs() As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            result(pairs(i)) = pairs(i + 1)
        Next
        Return result
    End Function

    <Fact>
    Public Sub Page_sends_a_visitor_to_sign_in_then_opens_on_direct_download()
        Dim visitor As New SiteClient()
        ' With no session the page redirects. HttpClient follows the redirect, so the final
        ' request path is the sign-in page.
        Assert.Equal("/Login.aspx", visitor.Get(SiteClient.PagePath).RequestMessage.RequestUri.AbsolutePath)

        Dim client As SiteClient = SiteClient.SignedIn()
        ' Read keeps only the checked radio's value, so this shows the page opened in
        ' direct-download mode.
        Assert.Equal("rdbdirect", client.Fields("remit"))
        Assert.Contains("id=""Searchbtn""", client.Html)
        Assert.Contains("DatePickerDesign();", client.Html)
    End Sub

    <Fact>
    Public Sub Manual_process_stores_the_uploaded_file_and_keeps_a_copy()
        Dim client As SiteClient = SiteClient.SignedIn()
        ' The first postback switches to manual mode; the second posts CmdProcess with the file in
        ' FileUpload.
        client.PostBack("rdbmanageprocess", Values("remit", "rdbmanageprocess"))
        client.PostBack("CmdProcess", file:="RA-INS001-manual.xml")

        Assert.Equal({"Data Updated Successfully"}, client.Messages())
        Assert.Equal(3L, CLng(Scalar("SELECT count(*) FROM remittance_line l JOIN remittance r USING (rem_no) WHERE r.file_name = 'RA-INS001-manual.xml' AND r.user_code = 'u1'")))
        ' In manual mode, the kept copy's name is the upload's name followed by "-.xml".
        Dim copy As String = Path.Combine(SiteClient.SiteDir, "Insurance", "ReportFolder", "RAFiles", "RA-INS001-manual.xml-.xml")
        Assert.Contains("<ID>C-2</ID>", File.ReadAllText(copy))
    End Sub

    <Theory>
    <InlineData(Nothing, "Select XML File")>
    <InlineData("notes.txt", "Select XML File")>
    <InlineData("notes.xml.txt", "Select XML File")>
    <InlineData("malformed.xml", "Invalid Xml Format.Please Verify It..")>
    <InlineData("other-receiver.xml", "Selected Xml does not  belongs to  the Current Hospital remittance.Please verify Remittance advice ReciverID")>
    Public Sub Manual_process_refuses_a_file_it_cannot_take(ByVal file As String, ByVal message As String)
        Dim client As SiteClient = SiteClient.SignedIn()
        client.PostBack("rdbmanageprocess", Values("remit", "rdbmanageprocess"))
        ' A Nothing file posts an empty FileUpload part.
        client.PostBack("CmdProcess", file:=file)

        Assert.Equal({message}, client.Messages())
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM remittance")))
    End Sub

    ''' <summary>
    ''' Switches to manual mode and opens the View panel before searching. The dates overwrite any
    ''' same-named pairs in more.
    ''' </summary>
    Private Shared Function ViewSearch(ByVal fromDate As String, ByVal toDate As String, ParamArray more() As String) As SiteClient
        Dim client As SiteClient = SiteClient.SignedIn()
        client.PostBack("rdbmanageprocess", Values("remit", "rdbmanageprocess"))
        client.PostBack("CmdView")
        Dim fields As Dictionary(Of String, String) = Values(more)
        fields("txtSubFrom") = fromDate
        fields("txtSubTo") = toDate
        client.PostBack("btnSubSearch", fields)
        Return client
    End Function

    <Fact>
    Public Sub View_searches_stored_remittances_by_dates_and_payer()
        Store("upload/RA-INS001-manual.xml")
        Store("inbox/RA-TPA001-1.xml")
        Store("inbox/RA-TPA001-2.xml")

        Dim client As SiteClient = ViewSearch("01/11/2026", "30/11/2026", "txtTpa", "TPA001", "hidTPACode", "TPA001")
        Assert.Empty(client.Messages())
        ' The row reads 90.00 net, 50.00 paid and 40.00 rejected. The last cell is the upload
        ' date, which is today because Store ran during the test.
        Assert.Equal({"1 TPA001 RA-TPA001-2.xml 90.00 50.00 40.00 3 05/11/2026 16:20 " & Date.Today.ToString("dd/MM/yyyy")}, client.GridRows("dgremi"))

        Assert.Equal({"No data found"}, ViewSearch("01/01/2025", "31/01/2025").Messages())
        Assert.Equal({"From Date Cannot Be Greater Than To Date"}, ViewSearch("30/11/2026", "01/11/2026").Messages())
    End Sub

    Private Shared Function OpenDetail() As SiteClient
        Store("upload/RA-INS001-manual.xml")
        Dim client As SiteClient = ViewSearch("01/11/2026", "30/11/2026")
        ' The search finds one remittance, so exactly one row link exists. Posting back its name
        ' opens the detail.
        client.PostBack(client.ControlNames("lbBillno").Single())
        Return client
    End Function

    <Fact>
    Public Sub Detail_shows_the_lines_with_their_total_and_Close_returns_to_the_list()
        Dim client As SiteClient = OpenDetail()
        ' The Total row sums the columns: 100 + 40 + 200 = 340, 60 + 40 + 200 = 300 and 40 + 0 + 0
        ' = 40. The third line has no bill fields and no denial code.
        Assert.Equal({"1 OP B-1 01/11/2026 REF-1 99213 AUTH-001 Prior approval required 100.00 60.00 40.00",
                      "2 OP B-1 01/11/2026 REF-1 85025 MNEC-003 Not clinically indicated 40.00 40.00 0.00",
                      "3 REF-2 99214 200.00 200.00 0.00",
                      "Total 340.00 300.00 40.00"}, client.GridRows("DgDetail"))
        Assert.Contains("id=""lblTransDate"">20/11/2026<", client.Html)

        ' The ReparseStyles step in MonoStyleState is what lets Close hide the detail on this
        ' host.
        client.PostBack("btnClose")
        Assert.Matches("id=""DgRemitaDetail"" style=""[^""]*display:none;", client.Html)
        Assert.Matches("id=""dgremi""[^>]*display:block;", client.Html)
    End Sub

    <Fact>
    Public Sub Export_to_Excel_sends_the_detail_with_hospital_remittance_and_user()
        Dim client As SiteClient = OpenDetail()
        ' The Excel answer is not HTML, so Read leaves Html and Fields untouched.
        Dim response As HttpResponseMessage = client.PostBack("btnExcel")

        Assert.Equal("application/vnd.ms-excel", response.Content.Headers.ContentType.MediaType)
        Assert.Equal("attachment; filename=Report.xls", response.Content.Headers.GetValues("content-disposition").Single())
        Dim sheet As String = response.Content.ReadAsStringAsync().Result
        ' "No.of Claims" comes from the header's RecordCount, and "Printed User" is the name
        ' stored for u1.
        For Each text As String In {"<b>Test Hospital</b><br />Test Street 1<br />Tel 111", "Rem_no  : 1<", "File name  : RA-INS001-manual.xml<",
                                    "Transaction Date  : 20/11/2026<", "No.of Claims  : 2<", "Prior approval required", "Printed User  : Test User<"}
            Assert.Contains(text, sheet)
        Next
    End Sub

    Private Shared Function DirectSearch(ByVal fromDate As String, ByVal toDate As String, Optional ByVal payer As String = "") As SiteClient
        Dim client As SiteClient = SiteClient.SignedIn()
        ' The payer code goes both in the text box and in the hidden field the page reads.
        client.PostBack("Searchbtn", Values("txtfromdt", fromDate, "txttodt", toDate, "txtpa1", payer, "hidpayer", payer))
        Return client
    End Function

    <Fact>
    Public Sub Direct_download_search_lists_the_authority_files_newest_first()
        Dim rows As List(Of String) = DirectSearch("01/10/2026", "30/11/2026").GridRows("grdList")
        ' Split(" ")(1) is each row's second cell, the FileID.
        Assert.Equal({"RA-TPA001-2", "RA-TPA001-1", "RA-INS001-3"}, rows.Select(Function(row) row.Split(" "c)(1)))
        ' The last cell is IsDownloaded, which is false because the constructor deleted the
        ' download list.
        Assert.Equal("1 RA-TPA001-2 RA-TPA001-2.xml TPA001 MF1234 05/11/2026 16:20:00 3 false", rows(0))

        Assert.Equal(1, DirectSearch("01/10/2026", "30/11/2026", "INS001").GridRows("grdList").Count)
    End Sub

    <Theory>
    <InlineData(Nothing, "20/12/2026", "01/12/2026", "From Date Cannot Be Greater Than To Date")>
    <InlineData("DELETE FROM eclaim_settings WHERE param_name = 'DHALoginName'", "", "", "Set Dha Login name  In EclaimSettings")>
    <InlineData("UPDATE eclaim_settings SET param_value = 'wrong' WHERE param_name = 'DHALoginPassword'", "", "", "Login failed: invalid user name or password")>
    <InlineData(Nothing, "01/01/2025", "31/01/2025", "No records found")>
    Public Sub Direct_download_search_says_why_it_lists_nothing(ByVal setting As String, ByVal fromDate As String, ByVal toDate As String, ByVal message As String)
        ' setting is SQL that breaks the seeded configuration before the search. Nothing leaves
        ' the seed as it is.
        If setting IsNot Nothing Then Scalar(setting)
        Dim client As SiteClient = DirectSearch(fromDate, toDate)
        Assert.Equal({message}, client.Messages())
        Assert.Empty(client.GridRows("grdList"))
    End Sub

    Private Shared Function TickAllAndDownload(ByVal client As SiteClient) As SiteClient
        ' Posts "on" for every row checkbox, which ticks every listed file, then saves.
        client.PostBack("btSave", client.ControlNames("chkSelect").ToDictionary(Function(name) name, Function(name) "on"))
        Return client
    End Function

    <Fact>
    Public Sub Download_loads_the_ticked_files_once_and_Clear_empties_the_list()
        Dim client As SiteClient = TickAllAndDownload(DirectSearch("01/10/2026", "30/11/2026"))
        Assert.Equal(Enumerable.Repeat("Data Updated Successfully", 3), client.Messages())
        Assert.Equal("RA-TPA001-2.xml", Scalar("SELECT file_name FROM remittance WHERE sender_id = 'TPA001' AND rec_count = 3"))
        ' Direct downloads keep one copy per file, named with the file name twice around a dash.
        Assert.Equal(3, Directory.GetFiles(Path.Combine(SiteClient.SiteDir, "Insurance", "ReportFolder", "RAFiles"), "RA-*.xml-RA-*.xml").Length)

        client = TickAllAndDownload(DirectSearch("01/11/2026", "30/11/2026"))
        ' The second search's range holds only RA-TPA001-2, which is now marked downloaded.
        ' Loading it again is refused and the count stays at 3.
        Assert.Equal({"File RA-TPA001-2.xml from TPA001 is already loaded"}, client.Messages())
        Assert.EndsWith(" true", client.GridRows("grdList").Single())
        Assert.Equal(3L, CLng(Scalar("SELECT count(*) FROM remittance")))

        ' Clear empties the list on the page.
        client.PostBack("btnclear")
        Assert.Empty(client.GridRows("grdList"))
    End Sub

End Class
