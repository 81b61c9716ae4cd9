Imports System.Configuration
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Xml
Imports Cylaza.Mediware.CAS.Core
Imports Cylaza.Mediware.CAS.Domain

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The throwaway test database (eclaim_test, made by scripts/test.sh with data/seed.sql).</summary>
Public Module TestDb

    Public ReadOnly DataDir As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")

    Public Function Scalar(ByVal sql As String) As Object
        Using con As New OdbcConnection(ConfigurationManager.ConnectionStrings("EClaim").ConnectionString), cmd As New OdbcCommand(sql, con)
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Stores a remittance file of data/ through the data side, with what the page hands it for hospital H01.</summary>
    Public Function Store(ByVal file As String, Optional ByVal multihosp As String = "N", Optional ByVal hoCode As String = "H01") As String
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(DataDir, file))
        Dim header As XmlNode = doc.SelectSingleNode("/Remittance.Advice/Header")
        Dim transDate As String = header("TransactionDate").InnerText
        Return New EClaimRemittanceBLL().LoaddummyXMLfile(New EclaimRemitanceLoadxmlDto With {
            .RecordCount = CInt(header("RecordCount").InnerText), .Transdate = transDate, .SenderID = header("SenderID").InnerText,
            .txtfilename = Path.GetFileName(file), .txtsenderID = header("SenderID").InnerText, .UserID = "u1", .XMLDoc = doc,
            .Trdate = Date.ParseExact(transDate.Substring(0, 10), "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture),
            .hosmulti = multihosp, .MHcode = hoCode}, "")
    End Function

    ''' <summary>Empties every table and loads data/seed.sql again.</summary>
    Public Sub Reset()
        Scalar("TRUNCATE remittance_line, remittance, submitted_claim, denial_code, payer, app_user, hospital, eclaim_settings RESTART IDENTITY CASCADE")
        Scalar(File.ReadAllText(Path.Combine(DataDir, "seed.sql")))
    End Sub

End Module

''' <summary>
''' A browser's part in the page tests: keeps the session cookie and posts the page's form back as its scripts would
''' (__doPostBack with the control's name), against the site that scripts/test.sh serves at ECLAIM_SITE.
''' </summary>
Public Class SiteClient

    Public Shared ReadOnly SiteDir As String = Environment.GetEnvironmentVariable("ECLAIM_SITE_DIR")
    Public Shared ReadOnly Inbox As String = Environment.GetEnvironmentVariable("ECLAIM_INBOX")
    Public Const PagePath As String = "/Insurance/EClaimRemittanceDownload.aspx"
    Private ReadOnly http As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()}) With {
        .BaseAddress = New Uri(Environment.GetEnvironmentVariable("ECLAIM_SITE"))}
    Public Property Html As String
    Public ReadOnly Fields As New Dictionary(Of String, String)

    ''' <summary>Signs in through the sign-in stand-in, which goes on to the page.</summary>
    Public Shared Function SignedIn() As SiteClient
        Dim client As New SiteClient()
        client.Read(client.http.PostAsync("/Login.aspx", New FormUrlEncodedContent(New Dictionary(Of String, String) From {{"UserCode", "u1"}, {"HoCode", "H01"}})).Result)
        Return client
    End Function

    Public Function [Get](ByVal url As String) As HttpResponseMessage
        Return Read(http.GetAsync(url).Result)
    End Function

    ''' <summary>Posts the form back with __EVENTTARGET = target; changes set or add fields; file goes in FileUpload.</summary>
    Public Function PostBack(ByVal target As String, Optional ByVal changes As Dictionary(Of String, String) = Nothing, Optional ByVal file As String = Nothing) As HttpResponseMessage
        Dim form As New MultipartFormDataContent()
        Dim values As New Dictionary(Of String, String)(Fields)
        values("__EVENTTARGET") = target
        If changes IsNot Nothing Then
            For Each change In changes
                values(change.Key) = change.Value
            Next
        End If
        For Each field In values
            form.Add(New StringContent(field.Value), field.Key)
        Next
        Dim upload As New ByteArrayContent(If(file Is Nothing, New Byte() {}, IO.File.ReadAllBytes(Path.Combine(DataDir, "upload", file))))
        upload.Headers.ContentType = New Headers.MediaTypeHeaderValue(If(file Is Nothing, "application/octet-stream", "text/xml"))
        upload.Headers.ContentDisposition = New Headers.ContentDispositionHeaderValue("form-data") With {.Name = """FileUpload""", .FileName = """" & file & """"}
        form.Add(upload)
        Return Read(http.PostAsync(PagePath, form).Result)
    End Function

    ''' <summary>Keeps an HTML answer and the values its form would post: text inputs, hidden fields, checked boxes, text areas.</summary>
    Private Function Read(ByVal response As HttpResponseMessage) As HttpResponseMessage
        If response.Content.Headers.ContentType.MediaType <> "text/html" Then Return response
        Html = response.Content.ReadAsStringAsync().Result
        Fields.Clear()
        For Each input As Match In Regex.Matches(Html, "<input [^>]*>")
            Dim name As String = Attribute(input.Value, "name"), type As String = Attribute(input.Value, "type")
            If name <> "" AndAlso type <> "button" AndAlso type <> "file" AndAlso ((type <> "radio" AndAlso type <> "checkbox") OrElse input.Value.Contains("checked=")) Then
                Fields(name) = WebUtility.HtmlDecode(Attribute(input.Value, "value"))
            End If
        Next
        For Each area As Match In Regex.Matches(Html, "<textarea [^>]*name=""([^""]+)""[^>]*>([^<]*)</textarea>")
            Fields(area.Groups(1).Value) = WebUtility.HtmlDecode(area.Groups(2).Value).Trim()
        Next
        Return response
    End Function

    Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        Return Regex.Match(tag, " " & name & "=""([^""]*)""").Groups(1).Value
    End Function

    ''' <summary>The names of the page's controls whose names end with idEnd (a grid's row controls), in page order.</summary>
    Public Function ControlNames(ByVal idEnd As String) As List(Of String)
        Return Regex.Matches(Html, "name=""([^""]*\$" & idEnd & ")""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).Distinct().ToList()
    End Function

    ''' <summary>What the page's scripts show: its ShowError messages and alerts, in order.</summary>
    Public Function Messages() As List(Of String)
        Return Regex.Matches(Html, "(?:ShowError\('Warning','|alert\(')([^']*)'").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
    End Function

    ''' <summary>The cell texts of the rows of a grid of the page.</summary>
    Public Function GridRows(ByVal gridId As String) As List(Of String)
        Dim grid As String = Regex.Match(Html, "<table[^>]* id=""" & gridId & """.*?</table>", RegexOptions.Singleline).Value
        Return Regex.Matches(grid, "<tr.*?</tr>", RegexOptions.Singleline).Cast(Of Match)().Skip(1).
            Select(Function(r) Regex.Replace(WebUtility.HtmlDecode(Regex.Replace(r.Value, "<[^>]*>", " ")), "\s+", " ").Trim()).ToList()
    End Function

End Class
