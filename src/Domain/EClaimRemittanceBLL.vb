Imports System.Globalization
Imports Cylaza.Mediware.CAS.Core

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>Remittance advice files: loading them, finding them and reading them back.</summary>
    Public Class EClaimRemittanceBLL

        ''' <summary>The signed-in hospital when the installation runs several, else the installation's hospital.</summary>
        Private Function Hospital(ByVal multihosp As String, ByVal hoCode As String, ByVal columns As String) As DataTable
            ' columns is spliced into the SQL text, so pass only fixed column lists from this
            ' class. Only an exact "Y" filters by hoCode, and an unknown hoCode then gives an
            ' empty table. Any other value, such as "y", takes the first hospital by hoc_code and
            ' ignores hoCode.
            If multihosp = "Y" Then
                Return Query("SELECT " & columns & " FROM hospital WHERE hoc_code = ?", hoCode)
            End If
            Return Query("SELECT " & columns & " FROM hospital ORDER BY hoc_code LIMIT 1")
        End Function

        ''' <summary>
        ''' Callers read the result by the quoted aliases, which keep their letter case, so renaming
        ''' an alias breaks them.
        ''' </summary>
        Public Function GetHospitalAddr(ByVal multihosp As String, ByVal hoCode As String) As DataTable
            Return Hospital(multihosp, hoCode, "hoc_name AS ""HOC_NAME"", head1, hoc_phone")
        End Function

        Public Function Gethossenderid(ByVal multihosp As String, ByVal hoCode As String) As DataTable
            Return Hospital(multihosp, hoCode, "hoc_senderid AS ""HOC_senderid""")
        End Function

        ''' <summary>
        ''' Gives "" for an unknown user code. If the code is duplicated, the first row wins.
        ''' </summary>
        Public Function GetUsername(ByVal userCode As String) As String
            Dim user As DataTable = Query("SELECT user_name FROM app_user WHERE user_code = ?", userCode)
            Return If(user.Rows.Count > 0, user.Rows(0)("user_name").ToString(), "")
        End Function

        ''' <summary>
        ''' The default indexer gives the first child element of that name. A missing element reads
        ''' as "", which the callers treat as "not given".
        ''' </summary>
        Private Shared Function Text(ByVal node As XmlNode, ByVal name As String) As String
            Dim child As XmlElement = node(name)
            Return If(child Is Nothing, "", child.InnerText.Trim())
        End Function

        ''' <summary>Stores a remittance advice file: "" when stored, else the message to show.</summary>
        Public Function LoaddummyXMLfile(ByVal dto As EclaimRemitanceLoadxmlDto, ByRef erstring As String) As String
            ' Cleared first, so a caller sees "" on success. On a duplicate file, the return value
            ' and erstring carry the same message.
            erstring = ""
            ' Needs a hospital row. Without one, Rows(0) throws before any connection is opened.
            Dim hocCode As String = Hospital(dto.hosmulti, dto.MHcode, "hoc_code").Rows(0)("hoc_code").ToString()
            Dim header As XmlNode = dto.XMLDoc.SelectSingleNode("/Remittance.Advice/Header")
            Dim transDate As Date
            ' Keeps the header's time of day when Transdate parses exactly. A value that does not
            ' match the pattern, such as "20/11/2026 9:05" with a one-digit hour, falls back to
            ' Trdate.
            If Not Date.TryParseExact(dto.Transdate, "dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture, DateTimeStyles.None, transDate) Then transDate = dto.Trdate
            ' Disposing a transaction that was never committed rolls it back. The duplicate return
            ' and any exception before Commit therefore leave nothing stored.
            Using con As OdbcConnection = Connect(), tran As OdbcTransaction = con.BeginTransaction()
                ' A file counts as a duplicate by sender id plus file name. The same file name
                ' from another sender is stored again.
                If Query(con, tran, "SELECT rem_no FROM remittance WHERE sender_id = ? AND file_name = ?", dto.SenderID, dto.txtfilename).Rows.Count > 0 Then
                    erstring = "File " & dto.txtfilename & " from " & dto.SenderID & " is already loaded"
                    Return erstring
                End If
                Dim remNo As Object
                ' RETURNING hands the generated rem_no back through ExecuteScalar so the lines can
                ' point at their header. The database sets upload_time.
                Using cmd As OdbcCommand = Command(con, tran, "INSERT INTO remittance (file_name, sender_id, receiver_id, trans_date, rec_count, hoc_code, user_code, upload_time) " &
                                                   "VALUES (?, ?, ?, ?, ?, ?, ?, now()) RETURNING rem_no",
                                                   {dto.txtfilename, dto.SenderID, Text(header, "ReceiverID"), transDate, dto.RecordCount, hocCode, dto.UserID})
                    remNo = cmd.ExecuteScalar()
                End Using
                ' Writes one line per Activity of each Claim, and a claim with no Activity adds no
                ' line. The claim's ID and PaymentReference repeat on each of its lines.
                For Each claim As XmlNode In dto.XMLDoc.SelectNodes("/Remittance.Advice/Claim")
                    For Each activity As XmlNode In claim.SelectNodes("Activity")
                        ' The activity's own denial code wins, and the claim's code is used only
                        ' when the activity has none. When both are empty, Nothing is passed,
                        ' which stores NULL.
                        Dim denialCode As String = Text(activity, "DenialCode")
                        If denialCode = "" Then denialCode = Text(claim, "DenialCode")
                        ' Val reads the leading number with a period as the decimal mark, whatever
                        ' the culture. For example, "100.50" gives 100.5, "1,234" gives 1, and ""
                        ' gives 0.
                        Using cmd As OdbcCommand = Command(con, tran, "INSERT INTO remittance_line (rem_no, claim_id, payment_reference, activity_code, net, payment_amount, denial_code) " &
                                                           "VALUES (?, ?, ?, ?, ?, ?, ?)",
                                                           {remNo, Text(claim, "ID"), Text(claim, "PaymentReference"), Text(activity, "Code"),
                                                            CDec(Val(Text(activity, "Net"))), CDec(Val(Text(activity, "PaymentAmount"))), If(denialCode = "", Nothing, denialCode)})
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                Next
                ' Commits only after every line is written, so a failure partway through stores
                ' none of the file.
                tran.Commit()
            End Using
            Return ""
        End Function

        ''' <summary>
        ''' One row per stored remittance with its sums. Each filter only when given: remittance no., part of the file name,
        ''' transaction dates (Date.MinValue: open), the payer of type <paramref name="basedOn"/> by code or else by name as the sender.
        ''' The page passes "" for <paramref name="extra1"/> and <paramref name="extra2"/>: they filter nothing.
        ''' </summary>
        Public Function GetRemitanceDetails(ByVal remId As String, ByVal fileName As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal basedOn As String,
                                            ByVal payerCode As String, ByVal payerName As String, ByVal extra1 As String, ByVal extra2 As String) As DataTable
            ' Each filter appends " AND …" after "WHERE 1 = 1" and pushes its values in the same
            ' order as its "?" markers. The positional binding depends on that order.
            Dim where As String = ""
            Dim values As New List(Of Object)
            If Trim(remId) <> "" Then
                where &= " AND CAST(r.rem_no AS varchar) = ?"
                values.Add(Trim(remId))
            End If
            If Trim(fileName) <> "" Then
                where &= " AND upper(r.file_name) LIKE ?"
                ' Case-insensitive substring match, so "ins001" becomes "%INS001%". A "%" or "_"
                ' the user types also acts as a wildcard.
                values.Add("%" & UCase(Trim(fileName)) & "%")
            End If
            If fromDate <> Date.MinValue Then
                where &= " AND r.trans_date >= ?"
                values.Add(fromDate.Date)
            End If
            If toDate <> Date.MinValue Then
                where &= " AND r.trans_date < ?"
                ' Makes the end exclusive at the next midnight so the whole day counts. For
                ' example, toDate 30/11/2026 gives trans_date < 01/12/2026 00:00, which includes
                ' 30/11/2026 16:20.
                values.Add(toDate.Date.AddDays(1))
            End If
            ' The payer code takes precedence over the name. Both only match payers of type
            ' basedOn, and the name must match in full, ignoring case.
            If Trim(payerCode) <> "" Then
                where &= " AND r.sender_id IN (SELECT payer_code FROM payer WHERE payer_type = ? AND payer_code = ?)"
                values.AddRange({basedOn, Trim(payerCode)})
            ElseIf Trim(payerName) <> "" Then
                where &= " AND r.sender_id IN (SELECT payer_code FROM payer WHERE payer_type = ? AND upper(payer_name) = ?)"
                values.AddRange({basedOn, UCase(Trim(payerName))})
            End If
            ' The LEFT JOIN keeps remittances that have no lines, and COALESCE turns their sums
            ' into 0. REJ sums net minus paid per line, so lines of 100/60 and 40/40 give 40.
            Return Query("SELECT row_number() OVER (ORDER BY r.rem_no) AS ""Slno"", r.rem_no AS ""REM_NO"", r.sender_id AS ""SENDERID"", r.file_name AS ""FILENAME"", " &
                         "COALESCE(SUM(l.net), 0) AS ""NETAMT"", COALESCE(SUM(l.payment_amount), 0) AS ""PAIDAMT"", " &
                         "COALESCE(SUM(l.net - l.payment_amount), 0) AS ""REJ"", r.rec_count AS ""REC_COUNT"", " &
                         "to_char(r.trans_date, 'DD/MM/YYYY HH24:MI') AS ""TRANS_DATE"", to_char(r.upload_time, 'DD/MM/YYYY') AS ""Subdte"" " &
                         "FROM remittance r LEFT JOIN remittance_line l ON l.rem_no = r.rem_no WHERE 1 = 1" & where &
                         " GROUP BY r.rem_no ORDER BY r.rem_no", values.ToArray())
        End Function

        ''' <summary>The lines of one remittance, each with the header's file name, transaction date and claim count.</summary>
        Public Function Getloadremitance(ByVal remNo As Long) As DataTable
            ' Starts from the lines, so a remittance with no lines gives an empty table. A claim
            ' not found in submitted_claim for the same hospital leaves the bill fields "". Copay
            ' holds payment_amount, and Rej is net minus paid.
            Return Query("SELECT row_number() OVER (ORDER BY l.line_no) AS ""Slno"", COALESCE(c.module, '') AS ""Module"", COALESCE(c.bill_no, '') AS ""BillNo"", " &
                         "COALESCE(to_char(c.bill_date, 'DD/MM/YYYY'), '') AS ""Billdate"", l.payment_reference AS ""ReferenceNo"", l.activity_code AS ""Cpt_Code"", " &
                         "l.denial_code AS ""DenialCode"", COALESCE(d.description, '') AS ""Denialdesc"", l.net AS ""Netamount"", l.payment_amount AS ""Copay"", " &
                         "l.net - l.payment_amount AS ""Rej"", r.file_name AS ""FILENAME"", r.trans_date AS ""TRANS_DATE"", r.rec_count AS ""REC_COUNT"" " &
                         "FROM remittance_line l JOIN remittance r ON r.rem_no = l.rem_no " &
                         "LEFT JOIN submitted_claim c ON c.hoc_code = r.hoc_code AND c.claim_id = l.claim_id " &
                         "LEFT JOIN denial_code d ON d.denial_code = l.denial_code " &
                         "WHERE l.rem_no = ? ORDER BY l.line_no", remNo)
        End Function

    End Class

End Namespace
