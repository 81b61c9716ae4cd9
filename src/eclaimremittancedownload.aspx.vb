Imports System.web.UI
Imports System.IO
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Xml
Imports Cylaza.Mediware.CAS.Core
Imports Cylaza.Mediware.CAS.Domain
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing

Partial Class EClaimRemittance
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState
    ''' <summary>
    ''' Provides Datevalidnew, which every date check in this page calls; it returns the error text,
    ''' and a non-empty result means the input was rejected.
    ''' </summary>
    Dim classObject As New ClassDbFunctions
    ''' <summary>
    ''' Closed in the Finally block of LoadXmlFile after each load attempt that gets past the header
    ''' and receiver checks.
    ''' </summary>
    Dim oldebcon As New Odbc.OdbcConnection
    Dim trans As Odbc.OdbcTransaction
    Dim scrcon As New Odbc.OdbcCommand
    ''' <summary>
    ''' erstring is shared by every date validation and by LoadXmlFile, so each check passes its
    ''' current value in and replaces it with the result; dhalogin and dhapass are refilled from the
    ''' parameter table before each service call.
    ''' </summary>
    Dim ssql, erstring, dhalogin, dhapass As String
    ''' <summary>
    ''' Receives the search result XML from SearchTransactions in DownloadXmlFile, which then parses
    ''' its Files/File elements.
    ''' </summary>
    Dim xmlTransactions As String
    ''' <summary>
    ''' Receives the failure text from the transaction service calls; it is only shown when the call
    ''' returns a non-zero result.
    ''' </summary>
    Dim errorMessage As String
    Dim SLogid As String
    Private dsData As New DataSet()
    Private Rm_no As Long
    Private Recount As Integer
    Private cdataset As New DataSet
    Private remfileid As String
    Private remfilename As String = ""
    Private claimId As String
    Private claimBill() As String
    Private claimBillNo As String
    Private modules As String
    Private billDte As String
    Private billdt As String
    Private year As String
    ''' <summary>
    ''' The header values (senderid, TransactionDate, ReciverID) are filled by LoadXmlFile from the
    ''' Remittance.Advice header, and hossendid from the hospital record, before any database load.
    ''' </summary>
    Private senderid, ReciverID, reason, copay, TransactionDates, hossendid, refNo, idPayer, billSlno, prodesc, TransactionDate, ptno, ptname, tpcode, inscode, pocod As String
    Private rejAmt As Double
    ''' <summary>
    ''' RecordCount holds the header's RecordCount text converted to Integer on assignment, so a
    ''' non-numeric value throws during header parsing.
    ''' </summary>
    Private RecordCount, Insub As Integer
    Dim Transdte As Date
    ''' <summary>
    ''' One document per page instance; each LoadXmlFile call replaces its content, so the files
    ''' handled one by one in btSave_Click never mix.
    ''' </summary>
    Private xmlDoc As New XmlDocument()
    Private xmlNod As XmlNode
    Private cnt As Integer = 0
    Private adpBill As New Odbc.OdbcDataAdapter()
    ''' <summary>
    ''' Service proxy used for both the transaction search and the per-file download; both calls
    ''' take the login name and password read from the parameter table.
    ''' </summary>
    Dim Transervice As New Dhaservice.ValidateTransactions()


    ''' <summary>
    ''' The multipart enctype is set on every request, or FileUpload would post no file content;
    ''' first-load setup checks the session, applies the TPA/insurance toggle and hides the upload
    ''' and remittance panels.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Page.Form.Enctype = "multipart/form-data"
        If Not (IsPostBack) Then
            Dim objUser As New GenFunction
            ' Check for Session
            objUser.CheckSession()

            FillDropDown()

            divUpload.Style("display") = "none"

            DivdgRemi.Style("margin-top") = "0px"
            DivdgRemi.Style("display") = "none"

            trgrids.Style("display") = "block"


        End If

        ' Runs on postbacks as well, so the client date pickers are rebuilt after each partial or
        ' full refresh.
        RunScript("DatePickerDesign();")

    End Sub
    ''' <summary>
    ''' Saves the uploaded XML under ReportFolder using the client's file name, then hands the saved
    ''' path to LoadXmlFile with an empty file id and name; LoadXmlFile reads it as a path because
    ''' the direct option is unchecked in this mode.
    ''' </summary>
    Protected Sub CmdProcess_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdProcess.Click

        Dim path As String
        If FileUpload.FileName.Length = 0 Then
            RunScript("ShowError('Warning','Select XML File');")
            Exit Sub
        End If
        ' The extension check ignores case, so "ra.Xml" is accepted; GetFileName drops any folder
        ' part the browser sent with the name.
        If FileUpload.FileName.ToUpper().EndsWith(".XML") Then
            path = Server.MapPath(".") & "\ReportFolder\" & System.IO.Path.GetFileName(FileUpload.FileName)
        Else
            RunScript("ShowError('Warning','Select XML File');")
            Exit Sub
        End If
        ' An earlier upload with the same name is deleted first so SaveAs writes a fresh copy.
        If System.IO.File.Exists(path) Then
            Kill(path)
        End If
        FileUpload.SaveAs(path)
        LoadXmlFile(path, "", "")

    End Sub
    ''' <summary>
    ''' Each block gets a key made of the current second plus a Rnd value, so several scripts
    ''' registered in one postback all run; a repeated key would make later registrations be
    ''' ignored. With addScriptTag the script waits for jQuery's document-ready.
    ''' </summary>
    Private Sub RunScript(ByVal Script As String, Optional ByVal addScriptTag As Boolean = False)
        If addScriptTag Then
            Script = "$(document).ready(function() {   " & Script & "});"
        End If
        ScriptManager.RegisterClientScriptBlock(Me.Page, Me.GetType(), DateTime.Now.ToString("yyyyMMddHHmmss") & Rnd(1500), Script, True)
    End Sub
    ''' <summary>
    ''' Uses the fixed key "setalert", so only the first alert registered in a response is emitted;
    ''' the text is JavaScript-string-encoded before being placed in the alert call.
    ''' </summary>
    Public Function setalert(ByVal control As String) As Boolean
        ScriptManager.RegisterClientScriptBlock(Me.Page, Me.GetType(), "setalert", "<script language='javascript'>alert('" + HttpUtility.JavaScriptStringEncode(control) + "');</script>", False)
        Return True
    End Function
    ''' <summary>
    ''' An empty message hides divMessage; otherwise the message is written into it as HTML and,
    ''' with bAutoHide, fades out after 6000 ms.
    ''' </summary>
    Private Sub ShowMessage(ByVal sMessage As String, Optional ByVal bAutoHide As Boolean = True)
        Dim sScript As String
        If sMessage = "" Then
            sScript = "$('#divMessage').html('').hide();"
        Else
            sScript = "$('#divMessage').html('" & sMessage & "');" _
                & "$('#divMessage').show();"
            If bAutoHide Then
                sScript = sScript & "$('#divMessage').delay(6000).fadeOut('slow');"
            End If
        End If
        ScriptManager.RegisterClientScriptBlock(Me.Page, Me.GetType(), DateTime.Now.ToString("yyyyMMddHHmmss") & Rnd(500), sScript, True)
    End Sub
    ''' <summary>
    ''' Streams an HTML page with an Excel content type: hospital heading, the rendered grid, print
    ''' time and the printing user's name, then ends the response.
    ''' </summary>
    Private Sub ExportToExcel(ByVal dgGridId As DataGrid)
        If Len(Session("UserCode")) = 0 Then
            Dim objUser As New GenFunction
            ' Check for Session
            objUser.CheckSession()
        End If
        SLogid = Session("UserCode")
        Dim fileName As String = "Report.xls"
        Dim sw As New System.IO.StringWriter()
        Dim hw As New System.Web.UI.HtmlTextWriter(sw)

        Response.Clear()
        Response.Buffer = True
        Response.Charset = ""
        Response.AddHeader("content-disposition", "attachment; filename=" + fileName)
        Response.ContentType = "application/excel"
        Dim objeclaim As New Cylaza.Mediware.CAS.Domain.EClaimBLL
        Dim objeclaimremittance As New Cylaza.Mediware.CAS.Domain.EClaimRemittanceBLL
        Dim multihosp As String = objeclaim.GetMultihosp()


        Dim dths As DataTable
        Dim headLine As String = ""
        Dim ftcontact As String = ""
        Dim hosname As String = ""

        ' Only the first returned row supplies the heading; when no row comes back the heading
        ' block is left out and the grid is still written.
        dths = objeclaimremittance.GetHospitalAddr(multihosp, Trim(Session("HoCode")))

        If dths.Rows.Count > 0 Then

            ' IIf evaluates both branches, so the DBNull test only picks between "" and the column
            ' value; it does not prevent reading the column.
            hosname = IIf(IsDBNull(dths.Rows(0)("HOC_NAME")) = True, "", dths.Rows(0)("HOC_NAME"))

            headLine = IIf(IsDBNull(dths.Rows(0)("head1")) = True, "", dths.Rows(0)("head1"))

            ftcontact = IIf(IsDBNull(dths.Rows(0)("hoc_phone")) = True, "", dths.Rows(0)("hoc_phone"))


            Response.Write("<center><span style='color:Purple'><b>" + hosname + "</b><br />" + headLine + "<br />" + ftcontact + "</span></center><br>")

        End If

        Dim username As String
        username = objeclaimremittance.GetUsername(SLogid)


        dgGridId.HeaderStyle.Font.Bold = True
        dgGridId.HeaderStyle.ForeColor = System.Drawing.Color.Maroon
        dgGridId.RenderControl(hw)
        Response.Write(sw.ToString())
        Response.Write("<br><span style='color:Purple;'>" & "Date and Time : " & Format(DateTime.Now, "MMM d yyyy dddd HH:mm:ss") & "</span>")

        Response.Write("<br><span style='color:Purple;'>" & "Printed User  : " & username & "</span>")
        ' Ends the request here so the page's own markup is not appended to the downloaded file.
        Response.End()
    End Sub
    ''' <summary>
    ''' Shows either the TPA or the insurance input and clears the hidden side's text and code,
    ''' which keeps btnSubSearch_Click from picking up a stale TPA code when insurance is selected.
    ''' </summary>
    Private Sub FillDropDown()
        If rdolInclude.SelectedValue = "TPA" Then
            lblIncludeCaption.Text = "TPA"
            txtTpa.Visible = True
            txtInsurance.Visible = False
            txtInsurance.Value = ""
            HidInsCode.Value = ""
        ElseIf rdolInclude.SelectedValue = "INSURANCE" Then
            lblIncludeCaption.Text = "Insurance Company"
            txtTpa.Visible = False
            txtTpa.Value = ""
            hidTPACode.Value = ""
            txtInsurance.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Searches stored remittances by id, file name, payer and date range. Both dates are required
    ''' only when id, file name and payer code are all blank; e.g. with remittance id 123 and no
    ''' dates the search runs with both dates left at Date's default value.
    ''' </summary>
    Protected Sub btnSubSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubSearch.Click

        Dim objremit As Cylaza.Mediware.CAS.Domain.EClaimRemittanceBLL = New Cylaza.Mediware.CAS.Domain.EClaimRemittanceBLL()
        Dim fromText As String = txtSubFrom.Value
        Dim toText As String = txtSubTo.Value
        Dim subcode As String
        Dim subname As String
        ' A non-empty TPA code wins over the insurance code.
        If hidTPACode.Value <> "" Then
            subcode = hidTPACode.Value
            subname = txtTpa.Value
        Else
            subcode = HidInsCode.Value
            subname = txtInsurance.Value
        End If

        Dim frdate As Date
        Dim todate As Date

        If txtremid.Value.Trim = "" And txtFile.Value.Trim = "" And subcode = "" Then
            If txtSubFrom.Value = "" Then
                RunScript("ShowError('Warning','Enter From Date');", True)
                Exit Sub
            ElseIf txtSubTo.Value = "" Then
                RunScript("ShowError('Warning','Enter To Date');", True)
                Exit Sub
            End If
        End If

        ' The text is validated first and only then converted to Date, a conversion that follows
        ' the server's current culture.
        If fromText <> "" Then
            erstring = classObject.Datevalidnew(fromText, erstring)
            If erstring <> "" Then
                RunScript("ShowError('Warning','Invalid From Date');", True)
                Exit Sub
            End If
            frdate = fromText
        End If

        If toText <> "" Then


            erstring = classObject.Datevalidnew(toText, erstring)
            If erstring <> "" Then
                RunScript("ShowError('Warning','Invalid To Date');", True)
                Exit Sub
            End If
            todate = toText
        End If

        ' The range check runs only when a To date is given; with only a From date, todate stays
        ' at its default and is not compared.
        If toText <> "" AndAlso frdate > todate Then
            RunScript("ShowError('Warning','From Date Cannot Be Greater Than To Date');", True)
            Exit Sub
        End If


        Dim dttable As DataTable
        dttable = objremit.GetRemitanceDetails(txtremid.Value, txtFile.Value, frdate, todate, rdolInclude.SelectedValue, subcode, subname, "", "")

        ' On no rows the warning is shown and the empty table is still bound below, which clears
        ' any earlier results from the grid.
        If dttable.Rows.Count > 0 Then
            dgremi.DataSource = dttable
            dgremi.DataBind()
            dgremi.Visible = True
        Else
            RunScript("ShowError('Warning','No data found');", True)
        End If

        dgremi.DataSource = dttable
        dgremi.DataBind()
        dgremi.Visible = True
        dgremi.Style.Add("display", "block")
        txtSearchrem.Style.Add("display", "block")

    End Sub

    ''' <summary>
    ''' Switches to the search panel and clears the date filters so a new search starts without old
    ''' dates.
    ''' </summary>
    Protected Sub CmdView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdView.Click
        divUpload.Style("display") = "none"
        divView.Style("display") = "block"
        DivdgRemi.Style("margin-top") = "38px"
        txtSubFrom.Value = ""
        txtSubTo.Value = ""
        trgrids.Style("display") = "none"
        direct.Style("display") = "none"


    End Sub

    ''' <summary>
    ''' The remittance number is read from the third cell; Val turns non-numeric text into 0.
    ''' </summary>
    Protected Sub dgremi_ItemCommand(ByVal source As Object, ByVal e As System.Web.UI.WebControls.DataGridCommandEventArgs) Handles dgremi.ItemCommand
        If e.CommandName = "Edit" Then

            Dim remid As Long = Val(e.Item.Cells(2).Text)
            LoadRemittance(remid)

        End If
    End Sub
    ''' <summary>
    ''' Fills the header labels from the first row and appends a Total row summing Netamount, Copay
    ''' and Rej; e.g. two rows with Netamount 100 and 250 give a total of 350.
    ''' </summary>
    Private Sub LoadRemittance(ByVal nRemitanceNo As Long)
        Try
            Dim objRem As EClaimRemittanceBLL = New EClaimRemittanceBLL()
            Dim dt As DataTable

            dt = objRem.Getloadremitance(nRemitanceNo)
            lblFileName.Text = ""
            lblTransDate.Text = ""
            lblClaimCount.Text = ""
            lblRemittanceNo.Text = ""

            If dt.Rows.Count > 0 Then

                lblFileName.Text = dt.Rows(0)("FILENAME")
                lblTransDate.Text = CDate(dt.Rows(0)("TRANS_DATE")).ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                lblClaimCount.Text = dt.Rows(0)("REC_COUNT")
                lblRemittanceNo.Text = nRemitanceNo

                Dim dr As DataRow
                dr = dt.NewRow()
                dr("Denialdesc") = "<b>Total</b>"
                ' The sums are computed before the Total row is added, so it is not counted in its
                ' own total; DBNull values are skipped by Compute.
                dr("Netamount") = dt.Compute("sum(Netamount)", "")
                dr("Copay") = dt.Compute("sum(Copay)", "")
                dr("Rej") = dt.Compute("sum(Rej)", "")

                dt.Rows.Add(dr)

            End If

            dgremi.Style("display") = "none"

            divSelection.Style("display") = "none"

            txtSearchrem.Style("display") = "none"

            DgDetail.DataSource = dt
            DgDetail.DataBind()
            ' When data exists the last item is the Total row, so it is bolded and its eighth cell
            ' right-aligned; with no rows no total is added and nothing is styled.
            If DgDetail.Items.Count > 0 Then
                DgDetail.Items(DgDetail.Items.Count - 1).Style("font-weight") = "bold"
                DgDetail.Items(DgDetail.Items.Count - 1).Cells(7).Style("text-align") = "right"
            End If

            DgRemitaDetail.Style("display") = "block"

            DivdgRemi.Style("display") = "none"

        Catch ex As Exception
            RunScript("ShowError('Warning','Failed to Load Remittance Details. Remittance Id :" & nRemitanceNo & "');", True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns to the upload panel and clears the file, remittance id and payer filters.
    ''' </summary>
    Protected Sub btnSubClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubClose.Click
        divUpload.Style("display") = "block"
        divView.Style("display") = "none"
        dgremi.Style("display") = "none"
        txtSearchrem.Style("display") = "none"
        DivdgRemi.Style("margin-top") = "0px"
        DivdgRemi.Style("display") = "block"
        trgrids.Style("display") = "none"
        direct.Style("display") = "normal"
        txtFile.Value = ""
        txtremid.Value = ""
        txtTpa.Value = ""
        txtInsurance.Value = ""

    End Sub

    ''' <summary>
    ''' Exports DgDetail together with the remittance labels set by LoadRemittance, so it reflects
    ''' whichever remittance was opened last; view state is turned off before the grid is rendered
    ''' into the file.
    ''' </summary>
    Protected Sub btnExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        If Len(Session("UserCode")) = 0 Then
            Dim objUser As New GenFunction
            ' Check for Session
            objUser.CheckSession()
        End If
        SLogid = Session("UserCode")
        Dim fileName As String = "Report.xls"
        Dim sw As New System.IO.StringWriter()
        Dim hw As New System.Web.UI.HtmlTextWriter(sw)
        Dim objeclaim As New Cylaza.Mediware.CAS.Domain.EClaimBLL
        Dim objeclaimremittance As New Cylaza.Mediware.CAS.Domain.EClaimRemittanceBLL
        Response.Clear()
        Response.Buffer = True
        Response.Charset = ""
        Me.EnableViewState = False
        Response.AddHeader("content-disposition", "attachment; filename=" + fileName)
        Response.ContentType = "application/vnd.ms-excel"

        Dim multihosp As String = objeclaim.GetMultihosp()

        Dim dths As DataTable
        Dim head As String = ""
        Dim ftcontact As String = ""
        Dim hosname As String = ""
        dths = objeclaimremittance.GetHospitalAddr(multihosp, Trim(Session("HoCode")))

        If dths.Rows.Count > 0 Then

            hosname = IIf(IsDBNull(dths.Rows(0)("HOC_NAME")) = True, "", dths.Rows(0)("HOC_NAME"))

            head = IIf(IsDBNull(dths.Rows(0)("head1")) = True, "", dths.Rows(0)("head1"))

            ftcontact = IIf(IsDBNull(dths.Rows(0)("hoc_phone")) = True, "", dths.Rows(0)("hoc_phone"))
            Response.Write("<center><span style='color:Purple'><b>" + hosname + "</b><br />" + head + "<br />" + ftcontact + "</span></center><br>")

        End If
        ' Label text comes from the previous LoadRemittance call; if none was opened the lines
        ' print with empty values.
        Response.Write("<br><span style='color:Purple;'>" & "Rem_no  : " & lblRemittanceNo.Text & "</span>")
        Response.Write("<br><span style='color:Purple;'>" & "File name  : " & lblFileName.Text & "</span>")
        Response.Write("<br><span style='color:Purple;'>" & "Transaction Date  : " & lblTransDate.Text & "</span>")
        Response.Write("<br><span style='color:Purple;'>" & "No.of Claims  : " & lblClaimCount.Text & "</span>")

        Dim username As String
        username = objeclaimremittance.GetUsername(SLogid)


        DgDetail.HeaderStyle.Font.Bold = True
        DgDetail.HeaderStyle.ForeColor = System.Drawing.Color.Maroon
        DgDetail.RenderControl(hw)
        Response.Write(sw.ToString())
        Response.Write("<br><span style='color:Purple;'>" & "Date and Time : " & Format(DateTime.Now, "MMM d yyyy dddd HH:mm:ss") & "</span>")

        Response.Write("<br><span style='color:Purple;'>" & "Printed User  : " & username & "</span>")
        Response.End()
    End Sub

    ''' <summary>
    ''' Goes back from the detail view to the remittance list and its search controls.
    ''' </summary>
    Protected Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        DgRemitaDetail.Style("display") = "none"
        DivdgRemi.Style("display") = "block"
        dgremi.Style("display") = "block"
        txtSearchrem.Style("display") = "block"
        divSelection.Style("display") = "block"
    End Sub
    Protected Sub rdolInclude_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdolInclude.SelectedIndexChanged
        FillDropDown()
    End Sub

    ''' <summary>
    ''' Direct-download mode: hides the upload and stored-remittance panels and shows the
    ''' transaction search table.
    ''' </summary>
    Protected Sub rdbdirect_CheckedChanged(sender As Object, e As EventArgs) Handles rdbdirect.CheckedChanged
        DivdgRemi.Style("display") = "none"
        trgrids.Style("display") = "normal"
        divUpload.Style("display") = "none"

        divtbledirect.Style("display") = "block"
        tddirect.Style("display") = "normal"
        tblslection.Style("display") = "normal"
    End Sub

    ''' <summary>
    ''' Upload mode: the reverse of rdbdirect_CheckedChanged, showing the upload panel and hiding
    ''' the direct-download tables.
    ''' </summary>
    Protected Sub rdbmanageprocess_CheckedChanged(sender As Object, e As EventArgs) Handles rdbmanageprocess.CheckedChanged
        DivdgRemi.Style("display") = "block"
        trgrids.Style("display") = "none"
        divUpload.Style("display") = "block"

        divtbledirect.Style("display") = "none"
        tddirect.Style("display") = "none"
        tblslection.Style("display") = "none"
    End Sub

    ''' <summary>
    ''' Validates the optional dates the same way as btnSubSearch_Click; DownloadXmlFile is then
    ''' passed the raw textbox text, not the parsed dates.
    ''' </summary>
    Protected Sub Searchbtn_Click(sender As Object, e As EventArgs) Handles Searchbtn.Click

        Dim fromText As String = txtfromdt.Value
        Dim toText As String = txttodt.Value

        Dim frdate As Date
        Dim todate As Date
        If fromText <> "" Then

            erstring = classObject.Datevalidnew(fromText, erstring)
            If erstring <> "" Then
                RunScript("ShowError('Warning','Invalid From Date');", True)
                Exit Sub
            End If
            frdate = fromText
        End If
        If toText <> "" Then

            erstring = classObject.Datevalidnew(toText, erstring)
            If erstring <> "" Then
                RunScript("ShowError('Warning','Invalid To Date');", True)
                Exit Sub
            End If
            todate = toText
        End If
        If toText <> "" AndAlso frdate > todate Then
            RunScript("ShowError('Warning','From Date Cannot Be Greater Than To Date');", True)
        Else
            DownloadXmlFile()
        End If

    End Sub
    ''' <summary>
    ''' Reads the login name and password from the parameter table, searches the transaction
    ''' service, turns each returned Files/File element into a grid row and shows the rows newest
    ''' first in grdList.
    ''' </summary>
    Public Sub DownloadXmlFile()
        trgrids.Visible = True

        Dim objclaim As Cylaza.Mediware.CAS.Domain.EClaimBLL = New Cylaza.Mediware.CAS.Domain.EClaimBLL()
        Dim dtsubm As DataTable


        dtsubm = objclaim.GetParmval("DHALoginName")

        If dtsubm.Rows.Count > 0 Then
            ' A DBNull value is replaced by 0, which becomes "0" when stored in the String field,
            ' so the check below rejects both a null setting and a literal "0".
            dhalogin = IIf(IsDBNull(dtsubm.Rows(0)("paramvalue")) = True, 0, dtsubm.Rows(0)("paramvalue"))
        Else
            RunScript("ShowError('Warning','Set Dha Login name  In EclaimSettings');", True)
            Exit Sub
        End If


        If dhalogin = "0" Then
            RunScript("ShowError('Warning','Set Dha Login name  In EclaimSettings');", True)
            Exit Sub
        End If

        dtsubm.Clear()
        dtsubm = objclaim.GetParmval("DHALoginPassword")

        If dtsubm.Rows.Count > 0 Then
            dhapass = IIf(IsDBNull(dtsubm.Rows(0)("paramvalue")) = True, 0, dtsubm.Rows(0)("paramvalue"))
        Else
            RunScript("ShowError('Warning','Set Dha Login Password In EclaimSettings');", True)
            Exit Sub
        End If

        If dhapass = "0" Then
            RunScript("ShowError('Warning','Set Dha Login Password In EclaimSettings');", True)
            Exit Sub
        End If

        ' The payer comes from hidpayer and the dates are the raw textbox strings; xmlTransactions
        ' and errorMessage receive the service's outputs.
        Dim intresult As Integer = Transervice.SearchTransactions(dhalogin,
                                                         dhapass,
                                                         2,
                                                         "",
                                                         hidpayer.Value,
                                                         8,
                                                         2,
                                                         "",
                                                         txtfromdt.Value, txttodt.Value,
                                                         -1,
                                                         -1,
                                                         xmlTransactions,
                                                         errorMessage)

        ' Zero means success; otherwise angle brackets, quotes and commas are stripped from the
        ' message before it is shown.
        If intresult = 0 Then
        Else
            errorMessage = errorMessage.Replace("<", "")
            errorMessage = errorMessage.Replace(">", "")
            errorMessage = errorMessage.Replace("'", "")
            errorMessage = errorMessage.Replace(",", "")
            setalert(errorMessage)
            Exit Sub
        End If
        Dim xmlDocnew As New XmlDocument()
        Dim fileTable As New System.Data.DataTable()

        Dim serial As Integer = 0


        ' An empty result clears the file grid and restores the direct-mode panels so the previous
        ' list is not left on screen.
        If IsNothing(xmlTransactions) Or xmlTransactions = "" Then
            RunScript("ShowError('Warning','No records found');", True)
            grdList.DataSource = Nothing
            grdList.DataBind()

            DivdgRemi.Style("display") = "none"
            trgrids.Style("display") = "normal"
            divUpload.Style("display") = "none"
            divtbledirect.Style("display") = "block"
            tblslection.Style("display") = "normal"

            divdl.Style("display") = "none"


            Exit Sub
        End If

        xmlDocnew.LoadXml(xmlTransactions)
        fileTable.Columns.Add("SINo")
        fileTable.Columns.Add("FileID")
        fileTable.Columns.Add("FileName")
        fileTable.Columns.Add("ReceiverID")
        fileTable.Columns.Add("SenderID")
        ' Typed as Date so the sort below is chronological; the attribute text is converted when
        ' assigned to the row.
        fileTable.Columns.Add("TransactionDate", GetType(Date))
        fileTable.Columns.Add("RecordCount")
        fileTable.Columns.Add("IsDownloaded")
        ' Each File element must carry all seven attributes; a missing one yields Nothing and its
        ' Value access throws.
        For Each xmlNod As XmlNode In xmlDocnew.SelectNodes("Files/File")
            Dim FileID As String
            Dim fileRow As DataRow
            FileID = xmlNod.Attributes("FileID").Value
            Dim FileName As String
            FileName = xmlNod.Attributes("FileName").Value
            Dim ReceiverID As String
            ReceiverID = xmlNod.Attributes("ReceiverID").Value
            Dim fileSenderId As String
            fileSenderId = xmlNod.Attributes("SenderID").Value
            Dim TransactionDate As String
            TransactionDate = xmlNod.Attributes("TransactionDate").Value
            Dim RecordCount As String
            RecordCount = xmlNod.Attributes("RecordCount").Value
            Dim IsDownloaded As String
            IsDownloaded = xmlNod.Attributes("IsDownloaded").Value

            fileRow = fileTable.NewRow()
            ' SINo follows document order and is set before sorting, so after the sort it may run
            ' out of order; e.g. files dated day 1 (SINo 1) and day 5 (SINo 2) display as 2 then
            ' 1.
            serial = serial + 1
            fileRow("SINo") = serial
            fileRow("FileID") = FileID
            fileRow("FileName") = FileName
            fileRow("ReceiverID") = ReceiverID
            fileRow("SenderID") = fileSenderId
            fileRow("TransactionDate") = TransactionDate
            fileRow("RecordCount") = RecordCount
            fileRow("IsDownloaded") = IsDownloaded
            fileRow.EndEdit()
            fileTable.Rows.Add(fileRow)

        Next


        Dim dv As DataView
        dv = New DataView(fileTable)
        dv.Sort = "TransactionDate DESC"
        Dim dt As DataTable
        ' ToTable copies the rows in the view's sort order, which is what the grid binds to.
        dt = dv.ToTable
        grdList.DataSource = dt
        grdList.DataBind()

        trgrids.Style("display") = "normal"
        DivdgRemi.Style("display") = "none"
        divdl.Style("display") = "block"

    End Sub

    ''' <summary>
    ''' Loads a remittance advice and stores it. filePath is a file path in upload mode and the XML
    ''' text itself in direct mode. The header must exist, its ReceiverID must match the hospital's
    ''' sender id and its date must validate before the data is sent to LoaddummyXMLfile; only if
    ''' that returns no message is the XML saved under RAFiles.
    ''' </summary>
    Public Sub LoadXmlFile(filePath As String, strfileid As String, strfilename As String)
        cnt = 1

        Dim objclaim As Cylaza.Mediware.CAS.Domain.EClaimBLL = New Cylaza.Mediware.CAS.Domain.EClaimBLL()
        Dim objclaimremittance As Cylaza.Mediware.CAS.Domain.EClaimRemittanceBLL = New Cylaza.Mediware.CAS.Domain.EClaimRemittanceBLL()
        Dim Path, multihosp As String
        Path = Server.MapPath(".") + "\ReportFolder\"
        Try

            ' Direct mode passes XML content, so LoadXml parses the string; upload mode reads the
            ' saved file.
            If rdbdirect.Checked = True Then
                xmlDoc.LoadXml(filePath)
            Else
                xmlDoc.Load(filePath)
            End If

        Catch ex As Exception
            RunScript("ShowError('Warning','Invalid Xml Format.Please Verify It..');", True)
            Exit Sub
        End Try

        xmlNod = xmlDoc.SelectSingleNode("/Remittance.Advice/Header")

        If Not IsNothing(xmlNod) Then
            senderid = xmlNod("SenderID").InnerText
            TransactionDate = xmlNod("TransactionDate").InnerText
            RecordCount = xmlNod("RecordCount").InnerText
            ReciverID = xmlNod("ReceiverID").InnerText
        Else
            RunScript("ShowError('Warning','Invalid  XML File');", True)
            Exit Sub
        End If

        txtSenderid.Text = senderid

        Dim dtsender As DataTable
        multihosp = objclaim.GetMultihosp()
        dtsender = objclaimremittance.Gethossenderid(multihosp, Trim(Session("HoCode")))
        ' Uses the first returned row as the hospital's sender id, with DBNull treated as "".
        hossendid = IIf(IsDBNull(dtsender.Rows(0)("HOC_senderid")) = True, "", dtsender.Rows(0)("HOC_senderid"))

        ' Both ids are trimmed before comparison, so " H1" matches "H1"; a mismatch stops the load
        ' before anything is saved.
        If Trim(ReciverID) <> Trim(hossendid) Then
            RunScript("ShowError('Warning','Selected Xml does not  belongs to  the Current Hospital remittance.Please verify Remittance advice ReciverID');", True)
            Exit Sub
        End If
        Dim filename As String

        ' Upload mode names the data after the uploaded file; direct mode uses the name typed in
        ' the download grid.
        If rdbmanageprocess.Checked = True Then
            txtFileName.Text = FileUpload.FileName
            filename = txtFileName.Text

        Else
            filename = strfilename
        End If

        ' Keeps the first 10 characters, so a value shaped like dd/MM/yyyy HH:mm keeps only
        ' dd/MM/yyyy; text shorter than 10 characters makes Substring throw.
        TransactionDates = TransactionDate.Substring(0, 10)

        If TransactionDates <> "" Then
            erstring = classObject.Datevalidnew(TransactionDates, erstring)
            If erstring <> "" Then
                RunScript("ShowError('Warning','Invalid  Date');", True)
                Exit Sub
            End If
            TransactionDates = Trim(TransactionDates)
            ' Converted with the server's current culture after Datevalidnew has accepted it.
            Transdte = TransactionDates

        End If
        Try
            Dim loadDto As New EclaimRemitanceLoadxmlDto()
            ' The DTO gets the full header date text in Transdate and the parsed date in Trdate.
            loadDto.RecordCount = RecordCount
            loadDto.Transdate = TransactionDate
            loadDto.SenderID = Trim(senderid)
            loadDto.txtfilename = Trim(filename)
            loadDto.txtsenderID = Trim(txtSenderid.Text)
            loadDto.UserID = Session("UserCode")
            loadDto.XMLDoc = xmlDoc
            loadDto.Trdate = Transdte
            loadDto.hosmulti = multihosp
            loadDto.MHcode = Trim(Session("HoCode"))
            ' A non-empty returned message aborts before the XML is written to RAFiles.
            Dim msgL As String = objclaimremittance.LoaddummyXMLfile(loadDto, erstring)
            If msgL <> "" Then
                RunScript("ShowError('Warning','" & msgL & "');", False)
                Exit Sub
            End If

            ' AppendAllText adds to an existing file of the same name. In upload mode the file id
            ' is "", so a file named "ra.xml" is saved as "ra.xml-.xml"; GetFileName strips any
            ' folder part from the typed name.
            File.AppendAllText(Path & "RAFiles\" + System.IO.Path.GetFileName(filename + "-" + strfileid + ".xml"), xmlDoc.OuterXml)
            RunScript("ShowError('Warning','Data Updated Successfully');", True)


        Catch ex As Exception
            ' Any exception from the database load or the file write is shown with its raw
            ' message.
            erstring = ex.Message
            If erstring <> "" Then
                RunScript("ShowError('Warning','" & erstring & "');", False)
            End If

        Finally
            ' Runs after every outcome of the Try block; the earlier Exit Sub paths never reach
            ' it.
            oldebcon.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Handles the Download button of one grid row: takes the file id from the second cell and the
    ''' name from the row's text area, fetches the file from the service and passes its XML text to
    ''' LoadXmlFile.
    ''' </summary>
    Protected Sub grdList_ItemCommand(ByVal source As Object, ByVal e As System.Web.UI.WebControls.DataGridCommandEventArgs) Handles grdList.ItemCommand
        Dim fileid As String
        Dim filename As String
        Dim filedata As Byte()
        Dim filedet As String = ""
        Dim result As Integer
        Dim stresultvalue As String = ""
        hdnfileid.Value = ""
        hdnfilename.Value = ""

        If e.CommandName = "Download" Then

            Dim txtNameArea As HtmlTextArea = DirectCast(e.Item.Cells(2).FindControl("txtfilename"), HtmlTextArea)
            hdnfileid.Value = e.Item.Cells(1).Text
            If txtNameArea.Value = "" Then
                RunScript("ShowError('Warning','File Name Cannot Be Null');", True)
                Exit Sub
            End If

            ' Contains rather than EndsWith: "remit" becomes "remit.xml", while "a.xml.bak" is
            ' left as typed.
            If txtNameArea.Value.ToUpper().Contains(".XML") Then
            Else
                txtNameArea.Value = txtNameArea.Value.Trim + ".xml"
            End If

            fileid = e.Item.Cells(1).Text
            filename = txtNameArea.Value


            Dim dtsubm As DataTable
            Dim objclaim As Cylaza.Mediware.CAS.Domain.EClaimBLL = New Cylaza.Mediware.CAS.Domain.EClaimBLL()
            dtsubm = objclaim.GetParmval("DHALoginName")

            If dtsubm.Rows.Count > 0 Then
                ' Unlike DownloadXmlFile, no "0" check follows, so a null setting is sent to the
                ' service as "0".
                dhalogin = IIf(IsDBNull(dtsubm.Rows(0)("paramvalue")) = True, 0, dtsubm.Rows(0)("paramvalue"))
            Else
                RunScript("ShowError('Warning','Set Dha Login Login name In EclaimSettings');", True)
                Exit Sub
            End If

            dtsubm.Clear()
            dtsubm = objclaim.GetParmval("DHALoginPassword")

            If dtsubm.Rows.Count > 0 Then
                dhapass = IIf(IsDBNull(dtsubm.Rows(0)("paramvalue")) = True, 0, dtsubm.Rows(0)("paramvalue"))
            Else
                RunScript("ShowError('Warning','Set Dha Login Password In EclaimSettings');", True)
                Exit Sub
            End If


            ' On success filedata receives the file bytes; on failure errorMessage is shown in an
            ' alert and nothing is loaded.
            result = Transervice.DownloadTransactionFile(dhalogin, dhapass, fileid, filedet, filedata, errorMessage)

            If result <> 0 Then

                setalert(errorMessage)
                Exit Sub
            End If
            ' When no bytes come back, stresultvalue stays "" and LoadXmlFile reports it as
            ' invalid XML.
            If Not IsNothing(filedata) Then
                stresultvalue = System.Text.Encoding.UTF8.GetString(filedata)

                ' parts(0) is all text before the first "<", such as a byte-order mark or
                ' whitespace; the string always starts with it, so it is removed and LoadXml
                ' receives text starting at the first tag.
                Dim parts = Split(stresultvalue, "<")
                Dim firstElem = parts(0)
                If stresultvalue.StartsWith(firstElem) Then
                    stresultvalue = stresultvalue.Remove(0, firstElem.Length)
                End If

            End If
            LoadXmlFile(stresultvalue, fileid, filename)



        End If



    End Sub

    Protected Sub btndwnldxml_ServerClick(sender As Object, e As EventArgs) Handles btndwnldxml.ServerClick

        Dim strfileid As String
        Dim filedet As String = ""
        Dim filename As String
        Dim stresultvalue As String = ""

        strfileid = hdnfileid.Value
        filename = hdnfilename.Value

    End Sub

    Protected Sub imageclosebtn_Click(sender As Object, e As EventArgs) Handles imageclosebtn.Click

    End Sub

    ''' <summary>
    ''' Runs the same download-and-load steps as grdList_ItemCommand for each checked row in grid
    ''' order. Exit For stops at the first failing row, so later checked rows are skipped while rows
    ''' already loaded stay saved; hdnfileid ends up holding the last row reached.
    ''' </summary>
    Protected Sub btSave_Click(sender As Object, e As EventArgs) Handles btSave.Click
        Dim fileid As String
        Dim filename As String
        Dim filedet As String = ""
        Dim result As Integer
        Dim stresultvalue As String = ""
        Dim filedata As Byte() = Nothing


        hdnfileid.Value = ""
        hdnfilename.Value = ""
        Dim i As Integer
        For i = 0 To grdList.Items.Count - 1
            If (CType(grdList.Items(i).FindControl("chkSelect"), CheckBox).Checked) Then

                Dim txtNameArea As HtmlTextArea = DirectCast(grdList.Items(i).FindControl("txtfilename"), HtmlTextArea)
                hdnfileid.Value = grdList.Items(i).Cells(1).Text
                If txtNameArea.Value = "" Then
                    RunScript("ShowError('Warning','File Name Cannot Be Null');", True)

                    Exit For

                End If

                If txtNameArea.Value.ToUpper().Contains(".XML") Then
                Else
                    txtNameArea.Value = txtNameArea.Value.Trim + ".xml"
                End If

                fileid = grdList.Items(i).Cells(1).Text
                filename = txtNameArea.Value


                Dim dtsubm As DataTable
                Dim objclaim As Cylaza.Mediware.CAS.Domain.EClaimBLL = New Cylaza.Mediware.CAS.Domain.EClaimBLL()
                dtsubm = objclaim.GetParmval("DHALoginName")

                If dtsubm.Rows.Count > 0 Then
                    dhalogin = IIf(IsDBNull(dtsubm.Rows(0)("paramvalue")) = True, 0, dtsubm.Rows(0)("paramvalue"))
                Else
                    RunScript("ShowError('Warning','Set Dha Login Login name In EclaimSettings');", True)
                    Exit For
                End If

                dtsubm.Clear()
                dtsubm = objclaim.GetParmval("DHALoginPassword")

                If dtsubm.Rows.Count > 0 Then
                    dhapass = IIf(IsDBNull(dtsubm.Rows(0)("paramvalue")) = True, 0, dtsubm.Rows(0)("paramvalue"))
                Else
                    RunScript("ShowError('Warning','Set Dha Login Password In EclaimSettings');", True)
                    Exit For
                End If

                result = Transervice.DownloadTransactionFile(dhalogin, dhapass, fileid, filedet, filedata, errorMessage)

                If result <> 0 Then

                    setalert(errorMessage)
                    Exit For

                End If
                If Not IsNothing(filedata) Then
                    stresultvalue = System.Text.Encoding.UTF8.GetString(filedata)

                    Dim parts = Split(stresultvalue, "<")
                    Dim firstElem = parts(0)
                    If stresultvalue.StartsWith(firstElem) Then
                        stresultvalue = stresultvalue.Remove(0, firstElem.Length)
                    End If

                End If


                LoadXmlFile(stresultvalue, fileid, filename)

            End If

        Next

    End Sub


    ''' <summary>
    ''' Toggles the TPA and insurance inputs of the direct-download filter; unlike FillDropDown it
    ''' leaves hidpayer unchanged.
    ''' </summary>
    Protected Sub rdoinstpa_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoinstpa.SelectedIndexChanged
        If rdoinstpa.SelectedValue = "TPA" Then
            lbltext.Text = "TPA"
            txtpa1.Visible = True
            txtins1.Visible = False
            txtins1.Value = ""

        ElseIf rdoinstpa.SelectedValue = "INSURANCE" Then
            lbltext.Text = "Insurance Company"
            txtpa1.Visible = False
            txtpa1.Value = ""
            txtins1.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Resets the direct-download panel: empties the grid, clears the payer inputs and selects the
    ''' first payer option; setting SelectedIndex in code does not raise SelectedIndexChanged, so
    ''' the input toggle is not re-run.
    ''' </summary>
    Protected Sub btnclear_ServerClick(sender As Object, e As EventArgs) Handles btnclear.ServerClick
        grdList.DataSource = Nothing
        grdList.DataBind()

        DivdgRemi.Style("display") = "none"
        trgrids.Style("display") = "normal"
        divUpload.Style("display") = "none"
        divtbledirect.Style("display") = "block"
        tblslection.Style("display") = "normal"

        divdl.Style("display") = "none"
        txtins1.Value = ""
        txtpa1.Value = ""
        hidpayer.Value = ""
        rdoinstpa.SelectedIndex = 0


    End Sub

End Class
