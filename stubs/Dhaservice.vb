' STAND-IN: replaces the health authority's claims-exchange web service, which cannot be reached from here.
' Only the calls the remittance page makes, worked on a local folder that stands for the hospital's inbox at the authority
' (appSettings DhaStandIn.Inbox). It holds received remittance advice files only; the service account is
' DhaStandIn.Login / DhaStandIn.Password. The files downloaded so far are listed in "downloaded.lst" in that folder.
Imports System.Configuration
Imports System.Globalization
Imports System.IO

Namespace Dhaservice

    Public Class ValidateTransactions

        Private Shared ReadOnly Property Inbox As String
            Get
                Return ConfigurationManager.AppSettings("DhaStandIn.Inbox")
            End Get
        End Property

        Private Shared ReadOnly Property DownloadedList As String
            Get
                Return Path.Combine(Inbox, "downloaded.lst")
            End Get
        End Property

        Private Shared Function SignedIn(ByVal login As String, ByVal pwd As String, ByRef errorMessage As String) As Boolean
            If login = ConfigurationManager.AppSettings("DhaStandIn.Login") AndAlso pwd = ConfigurationManager.AppSettings("DhaStandIn.Password") Then
                Return True
            End If
            errorMessage = "Login failed: invalid user name or password"
            Return False
        End Function

        Private Shared Function Downloaded() As List(Of String)
            Return If(File.Exists(DownloadedList), File.ReadAllLines(DownloadedList).ToList(), New List(Of String))
        End Function

        ''' <summary>The remittance files of the inbox whose header matches; in foundTransactions, "" when none does.</summary>
        Public Function SearchTransactions(ByVal login As String, ByVal pwd As String, ByVal direction As Integer, ByVal callerLicense As String,
                                           ByVal ePartner As String, ByVal transactionID As Integer, ByVal transactionStatus As Integer,
                                           ByVal transactionFileName As String, ByVal transactionFromDate As String, ByVal transactionToDate As String,
                                           ByVal minRecordCount As Integer, ByVal maxRecordCount As Integer,
                                           ByRef foundTransactions As String, ByRef errorMessage As String) As Integer
            foundTransactions = ""
            If Not SignedIn(login, pwd, errorMessage) Then Return -1
            Dim fromDate As Date = Date.MinValue, toDate As Date = Date.MaxValue
            If transactionFromDate <> "" Then fromDate = Date.ParseExact(transactionFromDate, "dd/MM/yyyy", CultureInfo.InvariantCulture)
            If transactionToDate <> "" Then toDate = Date.ParseExact(transactionToDate, "dd/MM/yyyy", CultureInfo.InvariantCulture).AddDays(1)
            Dim taken As List(Of String) = Downloaded()
            Dim files As New XElement("Files")
            For Each filePath As String In Directory.GetFiles(Inbox, "*.xml")
                Dim header As XElement = XDocument.Load(filePath).Root.Element("Header")
                Dim fileId As String = Path.GetFileNameWithoutExtension(filePath)
                Dim transDate As Date = Date.ParseExact(header.Element("TransactionDate").Value.Trim(), "dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture)
                Dim records As Integer = CInt(header.Element("RecordCount").Value)
                Dim senderId As String = header.Element("SenderID").Value.Trim()
                If (ePartner = "" OrElse senderId = ePartner) AndAlso
                   transDate >= fromDate AndAlso transDate < toDate AndAlso
                   (minRecordCount = -1 OrElse records >= minRecordCount) AndAlso (maxRecordCount = -1 OrElse records <= maxRecordCount) AndAlso
                   (transactionFileName = "" OrElse Path.GetFileName(filePath) = transactionFileName) AndAlso
                   (transactionStatus <> 1 OrElse Not taken.Contains(fileId)) Then
                    files.Add(New XElement("File", New XAttribute("FileID", fileId), New XAttribute("FileName", Path.GetFileName(filePath)),
                                           New XAttribute("SenderID", senderId),
                                           New XAttribute("ReceiverID", header.Element("ReceiverID").Value.Trim()),
                                           New XAttribute("TransactionDate", transDate.ToString("dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture)),
                                           New XAttribute("RecordCount", records), New XAttribute("IsDownloaded", taken.Contains(fileId))))
                End If
            Next
            If files.HasElements Then foundTransactions = files.ToString()
            Return 0
        End Function

        ''' <summary>The name and bytes of one inbox file; from then on it is listed as downloaded.</summary>
        Public Function DownloadTransactionFile(ByVal login As String, ByVal pwd As String, ByVal fileId As String,
                                                ByRef fileName As String, ByRef file() As Byte, ByRef errorMessage As String) As Integer
            If Not SignedIn(login, pwd, errorMessage) Then Return -1
            Dim filePath As String = Path.Combine(Inbox, fileId & ".xml")
            If Not IO.File.Exists(filePath) Then
                errorMessage = "No file with ID " & fileId
                Return -2
            End If
            fileName = Path.GetFileName(filePath)
            file = IO.File.ReadAllBytes(filePath)
            If Not Downloaded().Contains(fileId) Then IO.File.AppendAllLines(DownloadedList, {fileId})
            Return 0
        End Function

    End Class

End Namespace
