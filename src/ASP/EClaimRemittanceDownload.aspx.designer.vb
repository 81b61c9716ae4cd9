Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class insurance_eclaimremittancedownload_aspx
        Inherits Global.EClaimRemittance

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Insurance/EClaimRemittanceDownload.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies() As String = New String(1) {}
                dependencies(0) = "~/Insurance/EClaimRemittanceDownload.aspx"
                dependencies(1) = "~/Insurance/EClaimRemittanceDownload.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control2() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("E Claim Remitance"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/EMRStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control4() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/EMRPatientRecord.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control5() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/NSStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control6() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/EMRStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control7() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control8() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "css/StyleForms.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control9() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            __ctrl.Href = ""
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.__BuildControl__control2())
            __parser.AddParsedSubObject(Me.__BuildControl__control3())
            __parser.AddParsedSubObject(Me.__BuildControl__control4())
            __parser.AddParsedSubObject(Me.__BuildControl__control5())
            __parser.AddParsedSubObject(Me.__BuildControl__control6())
            __parser.AddParsedSubObject(Me.__BuildControl__control7())
            __parser.AddParsedSubObject(Me.__BuildControl__control8())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 31116, True))
            __parser.AddParsedSubObject(Me.__BuildControl__control9())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31116, 15928, True))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCallingPageDiv() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("iframe")
            Me.CallingPageDiv = __ctrl
            __ctrl.ID = "CallingPageDiv"
            __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.Static
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none; width: 700px; height: 700px;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnType() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnType = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnType"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnMode() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnMode = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnMode"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnfileid() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnfileid = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnfileid"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnfilename() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnfilename = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnfilename"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtndwnldxml() As HtmlInputButton
            Dim __ctrl As HtmlInputButton = New HtmlInputButton()
            Me.btndwnldxml = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
            __ctrl.ID = "btndwnldxml"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim __ctrl As ScriptManager = New ScriptManager()
            Me.ScriptManager1 = __ctrl
            __ctrl.ID = "ScriptManager1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control10(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""divLoadStatus"">" & vbCrLf & "                        Processing.. Please Wait...</div>" & vbCrLf & "                "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivLoadMessage() As UpdateProgress
            Dim __ctrl As UpdateProgress = New UpdateProgress()
            Me.divLoadMessage = __ctrl
            __ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control10))
            __ctrl.ID = "divLoadMessage"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivpleasewait() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divpleasewait = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "divpleasewait"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <caption>" & vbCrLf & "                                <img src=""../img/PageLoader.gif"" alt="""" style=""display: none"" class=""loader"" />" & vbCrLf & "                            </caption>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlrdbmanageprocess() As RadioButton
            Dim __ctrl As RadioButton = New RadioButton()
            Me.rdbmanageprocess = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "rdbmanageprocess"
            __ctrl.GroupName = "remit"
            __ctrl.Text = "To Manual Process"
            __ctrl.AutoPostBack = True
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important;" & vbCrLf & "                                                padding: 7px 10px 5px 21px !important; margin-left: 5px; !important")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlrdbdirect() As RadioButton
            Dim __ctrl As RadioButton = New RadioButton()
            Me.rdbdirect = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "rdbdirect"
            __ctrl.GroupName = "remit"
            __ctrl.Text = "To Direct Download"
            __ctrl.AutoPostBack = True
            __ctrl.Checked = True
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "border-radius: 10px 10px 10px 10px !important;" & vbCrLf & "                                                padding-right: 10px !important; padding: 7px 10px 5px 21px !important; margin-left: 5px;" & vbCrLf & "                                                !important")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control13() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.Align = "left"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 25px; width: 30%")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlrdbmanageprocess())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlrdbdirect())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlSearchbtn() As Button
            Dim __ctrl As Button = New Button()
            Me.Searchbtn = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Searchbtn"
            __ctrl.Text = "Search"
            __ctrl.CssClass = "NewButton"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Height = New Unit(25.0, UnitType.Pixel)
            __ctrl.Width = New Unit(80.0, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlimageclosebtn() As Button
            Dim __ctrl As Button = New Button()
            Me.imageclosebtn = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "imageclosebtn"
            __ctrl.Text = "Close"
            __ctrl.CssClass = "NewButton"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Height = New Unit(25.0, UnitType.Pixel)
            __ctrl.Width = New Unit(80.0, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivtbledirect() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divtbledirect = __ctrl
            __ctrl.ID = "divtbledirect"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlSearchbtn())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlimageclosebtn())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltddirect() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Me.tddirect = __ctrl
            __ctrl.Align = "center"
            __ctrl.ID = "tddirect"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 25px; width: 35%")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControldivtbledirect())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLblxmlfile() As Label
            Dim __ctrl As Label = New Label()
            Me.Lblxmlfile = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Lblxmlfile"
            __ctrl.Text = "Xml File"
            __ctrl.CssClass = "UserName"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control18() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 5%;")
            __ctrl.Align = "right"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLblxmlfile())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlFileUpload() As WebControls.FileUpload
            Dim __ctrl As WebControls.FileUpload = New WebControls.FileUpload()
            Me.FileUpload = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "FileUpload"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px")
            __ctrl.CssClass = "MandatoryNew"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control19() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 20%;")
            __ctrl.Align = "left"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlFileUpload())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                       " & vbCrLf & "                                                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHidden1() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.Hidden1 = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.Value = ""
            __ctrl.ID = "Hidden1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCmdProcess() As Button
            Dim __ctrl As Button = New Button()
            Me.CmdProcess = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CmdProcess"
            __ctrl.Text = "Process"
            __ctrl.CssClass = "NewButton"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Height = New Unit(25.0, UnitType.Pixel)
            __ctrl.Width = New Unit(80.0, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCmdView() As Button
            Dim __ctrl As Button = New Button()
            Me.CmdView = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CmdView"
            __ctrl.Text = "View"
            __ctrl.CssClass = "NewButton"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Height = New Unit(25.0, UnitType.Pixel)
            __ctrl.Width = New Unit(80.0, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCmdClose() As Button
            Dim __ctrl As Button = New Button()
            Me.CmdClose = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CmdClose"
            __ctrl.Text = "Close"
            __ctrl.CssClass = "NewButton"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Height = New Unit(25.0, UnitType.Pixel)
            __ctrl.Width = New Unit(80.0, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control20() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: center; width: 40%")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlHidden1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCmdProcess())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCmdView())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCmdClose())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control17(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(Me.__BuildControl__control18())
            __ctrl.Add(Me.__BuildControl__control19())
            __ctrl.Add(Me.__BuildControl__control20())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control16() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            Me.__BuildControl__control17(__ctrl.Cells)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control15(ByVal __ctrl As HtmlTableRowCollection)
            __ctrl.Add(Me.__BuildControl__control16())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltbleprocess() As HtmlTable
            Dim __ctrl As HtmlTable = New HtmlTable()
            Me.tbleprocess = __ctrl
            __ctrl.ID = "tbleprocess"
            __ctrl.Width = "100%"
            __ctrl.Height = ""
            __ctrl.CellSpacing = 0
            __ctrl.CellPadding = 0
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "tblFormInner")
            Me.__BuildControl__control15(__ctrl.Rows)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivUpload() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divUpload = __ctrl
            __ctrl.ID = "divUpload"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltbleprocess())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control14() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControldivUpload())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control12(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(Me.__BuildControl__control13())
            __ctrl.Add(Me.__BuildControltddirect())
            __ctrl.Add(Me.__BuildControl__control14())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldirect() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            Me.direct = __ctrl
            __ctrl.ID = "direct"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:normal")
            Me.__BuildControl__control12(__ctrl.Cells)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabel7() As Label
            Dim __ctrl As Label = New Label()
            Me.Label7 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label7"
            __ctrl.Text = "From"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtfromdt() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtfromdt = __ctrl
            __ctrl.ID = "txtfromdt"
            __ctrl.MaxLength = 10
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TXTFROM")
            CType(__ctrl, IAttributeAccessor).SetAttribute("required", "")
            __ctrl.Size = 13
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "0")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Value = ""
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabel8() As Label
            Dim __ctrl As Label = New Label()
            Me.Label8 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label8"
            __ctrl.Text = "To"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxttodt() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txttodt = __ctrl
            __ctrl.ID = "txttodt"
            __ctrl.MaxLength = 10
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TXTTO")
            CType(__ctrl, IAttributeAccessor).SetAttribute("required", "")
            __ctrl.Size = 13
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "0")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Value = ""
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltd1() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Me.td1 = __ctrl
            __ctrl.Align = "center"
            __ctrl.ID = "td1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 25px; width: 35%")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                     "))
            __parser.AddParsedSubObject(Me.__BuildControlLabel7())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtfromdt())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabel8())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxttodt())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control26() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "TPA"
            __ctrl.Selected = True
            __ctrl.Text = "Based On TPA"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control27() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "INSURANCE"
            __ctrl.Text = "Based On Insurance Company"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control25(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control26())
            __ctrl.Add(Me.__BuildControl__control27())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlrdoinstpa() As RadioButtonList
            Dim __ctrl As RadioButtonList = New RadioButtonList()
            Me.rdoinstpa = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "rdoinstpa"
            __ctrl.RepeatDirection = RepeatDirection.Horizontal
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important;" & vbCrLf & "                                                padding: 1px 2px 1px 9px !important; margin-left: 5px; !important")
            __ctrl.AutoPostBack = True
            Me.__BuildControl__control25(__ctrl.Items)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control24() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.ColSpan = 3
            __ctrl.Align = "left"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlrdoinstpa())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllbltext() As Label
            Dim __ctrl As Label = New Label()
            Me.lbltext = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lbltext"
            __ctrl.Text = "TPA"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control28() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.Align = "right"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControllbltext())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtpa1() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtpa1 = __ctrl
            __ctrl.ID = "txtpa1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TPANAME")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "4")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtins1() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtins1 = __ctrl
            __ctrl.ID = "txtins1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TXTINSURANCE")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "5")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Visible = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhidpayer() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidpayer = __ctrl
            __ctrl.ID = "hidpayer"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "PAYER")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control29() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.ColSpan = 2
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtpa1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtins1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlhidpayer())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control30() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control23(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(Me.__BuildControltd1())
            __ctrl.Add(Me.__BuildControl__control24())
            __ctrl.Add(Me.__BuildControl__control28())
            __ctrl.Add(Me.__BuildControl__control29())
            __ctrl.Add(Me.__BuildControl__control30())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control22() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            Me.__BuildControl__control23(__ctrl.Cells)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTextBox1() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.TextBox1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TextBox1"
            __ctrl.Width = New Unit(1.0, UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTextBox2() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.TextBox2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "TextBox2"
            __ctrl.Width = New Unit(1.0, UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control33() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.Align = "Center"
            __ctrl.ColSpan = 6
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBox1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBox2())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control32(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(Me.__BuildControl__control33())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control31() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            Me.__BuildControl__control32(__ctrl.Cells)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control21(ByVal __ctrl As HtmlTableRowCollection)
            __ctrl.Add(Me.__BuildControl__control22())
            __ctrl.Add(Me.__BuildControl__control31())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltblslection() As HtmlTable
            Dim __ctrl As HtmlTable = New HtmlTable()
            Me.tblslection = __ctrl
            __ctrl.ID = "tblslection"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "style1")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; margin-top: 2px; line-height: 22px; height: 30px; color: white; background-color: rgba(117, 116, 116, 0.73); border-radius: 5px;")
            Me.__BuildControl__control21(__ctrl.Rows)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabel1() As Label
            Dim __ctrl As Label = New Label()
            Me.Label1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label1"
            __ctrl.Text = "From"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtSubFrom() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtSubFrom = __ctrl
            __ctrl.ID = "txtSubFrom"
            __ctrl.MaxLength = 10
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TXTFROM")
            CType(__ctrl, IAttributeAccessor).SetAttribute("required", "")
            __ctrl.Size = 13
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "0")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Value = ""
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabel2() As Label
            Dim __ctrl As Label = New Label()
            Me.Label2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label2"
            __ctrl.Text = "To"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtSubTo() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtSubTo = __ctrl
            __ctrl.ID = "txtSubTo"
            __ctrl.MaxLength = 10
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TXTTO")
            CType(__ctrl, IAttributeAccessor).SetAttribute("required", "")
            __ctrl.Size = 13
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "0")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Value = ""
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabel3() As Label
            Dim __ctrl As Label = New Label()
            Me.Label3 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label3"
            __ctrl.Text = "RemittanceID"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtremid() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtremid = __ctrl
            __ctrl.ID = "txtremid"
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabel4() As Label
            Dim __ctrl As Label = New Label()
            Me.Label4 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label4"
            __ctrl.Text = "File Name"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtFile() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtFile = __ctrl
            __ctrl.ID = "txtFile"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control35() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "TPA"
            __ctrl.Selected = True
            __ctrl.Text = "Based On TPA"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control36() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "INSURANCE"
            __ctrl.Text = "Based On Insurance Company"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control34(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control35())
            __ctrl.Add(Me.__BuildControl__control36())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlrdolInclude() As RadioButtonList
            Dim __ctrl As RadioButtonList = New RadioButtonList()
            Me.rdolInclude = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "rdolInclude"
            __ctrl.RepeatDirection = RepeatDirection.Horizontal
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important;" & vbCrLf & "                                                padding: 1px 2px 1px 9px !important; margin-left: 5px; !important")
            __ctrl.AutoPostBack = True
            Me.__BuildControl__control34(__ctrl.Items)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllblIncludeCaption() As Label
            Dim __ctrl As Label = New Label()
            Me.lblIncludeCaption = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lblIncludeCaption"
            __ctrl.Text = "TPA"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtTpa() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtTpa = __ctrl
            __ctrl.ID = "txtTpa"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TPANAME")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "4")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhidTPACode() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidTPACode = __ctrl
            __ctrl.ID = "hidTPACode"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TPACODE")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtInsurance() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtInsurance = __ctrl
            __ctrl.ID = "txtInsurance"
            CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "TXTINSURANCE")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
            CType(__ctrl, IAttributeAccessor).SetAttribute("tabindex", "5")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Visible = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHidInsCode() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.HidInsCode = __ctrl
            __ctrl.ID = "HidInsCode"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "INSCODE")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnSubSearch() As Button
            Dim __ctrl As Button = New Button()
            Me.btnSubSearch = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btnSubSearch"
            __ctrl.CssClass = "NewButton"
            __ctrl.Text = "Search"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Height = New Unit(25.0, UnitType.Pixel)
            __ctrl.Width = New Unit(80.0, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnSubClose() As Button
            Dim __ctrl As Button = New Button()
            Me.btnSubClose = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btnSubClose"
            __ctrl.CssClass = "NewButton"
            __ctrl.Text = "Close"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Height = New Unit(25.0, UnitType.Pixel)
            __ctrl.Width = New Unit(80.0, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtFileName() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.txtFileName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtFileName"
            __ctrl.Width = New Unit(1.0, UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtSenderid() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.txtSenderid = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtSenderid"
            __ctrl.Width = New Unit(1.0, UnitType.Pixel)
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivView() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divView = __ctrl
            __ctrl.ID = "divView"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 70px;width:100%; line-height: 14px;display:none;")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(47044, 345, True))
            __parser.AddParsedSubObject(Me.__BuildControlLabel1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""left"" style=""width: 5%"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtSubFrom())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"" style=""width: 6%"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabel2())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""left"" style=""width: 15%"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtSubTo())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"" style=""width: 5%"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabel3())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""left"" style=""width: 20%"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtremid())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"" style=""width: 7%"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlLabel4())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""left"" style=""width: 40%"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtFile())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(47389, 708, True))
            __parser.AddParsedSubObject(Me.__BuildControlrdolInclude())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""right"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControllblIncludeCaption())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td colspan=""2"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtTpa())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlhidTPACode())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtInsurance())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlHidInsCode())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 14%"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlbtnSubSearch())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControlbtnSubClose())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td align=""Center"" colspan=""6"">" & vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtFileName())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControltxtSenderid())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlAppSearch() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.AppSearch = __ctrl
            __ctrl.ID = "AppSearch"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table class=""style1"" style=""height: 33px;width:100%; line-height: 14px;background-color: rgb(50, 176, 227); color: white;"" >" & vbCrLf & "                                "))
            __parser.AddParsedSubObject(Me.__BuildControldirect())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                            </table>" & vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControltblslection())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            __parser.AddParsedSubObject(Me.__BuildControldivView())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivSelection() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divSelection = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "divSelection"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "InnTable")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 60px; margin-top: -10px; margin-left:2px;" & vbCrLf & "                        width: 100%")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlAppSearch())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtSearchrem() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtSearchrem = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtSearchrem"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "text-align: left;margin-right:auto; width: 35%;display:none")
            CType(__ctrl, IAttributeAccessor).SetAttribute("placeholder", "Filter Remittance deatils using any field...")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control37(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control38(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control39(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control40(ByVal __ctrl As DataGridPagerStyle)
            __ctrl.CssClass = "pgr"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control43(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.Width = New Unit(3.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control44(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control45(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control46(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.Width = New Unit(3.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control42() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Slno"
            __ctrl.HeaderText = "Sl#"
            Me.__BuildControl__control43(__ctrl.HeaderStyle)
            Me.__BuildControl__control44(__ctrl.HeaderStyle)
            Me.__BuildControl__control45(__ctrl.HeaderStyle)
            Me.__BuildControl__control46(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control48(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Rem.No"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control50() As Button
            Dim __ctrl As Button = New Button()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lbBillno"
            __ctrl.CssClass = "NewButton btnstyle"
            __ctrl.CommandName = "Edit"
            __ctrl.UseSubmitBehavior = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("onblur", "javascript:ApplyNormal();")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control50
            Return __ctrl
        End Function

        Public Sub __DataBinding__control50(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As DataGridItem
            Dim target As Button = CType(sender, Button)
            Container = CType(target.BindingContainer, DataGridItem)
            target.Text = System.Convert.ToString(DataBinder.Eval(Container, "DataItem.REM_NO"), System.Globalization.CultureInfo.CurrentCulture)
            CType(target, IAttributeAccessor).SetAttribute("data-RemNo", System.Convert.ToString(Me.Eval("REM_NO"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control49(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControl__control50())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control51(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control52(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control53(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control54(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control47() As TemplateColumn
            Dim __ctrl As TemplateColumn = New TemplateColumn()
            __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control48))
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control49))
            Me.__BuildControl__control51(__ctrl.HeaderStyle)
            Me.__BuildControl__control52(__ctrl.HeaderStyle)
            Me.__BuildControl__control53(__ctrl.HeaderStyle)
            Me.__BuildControl__control54(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control56(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control57(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control55() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "REM_NO"
            __ctrl.HeaderText = "rmno"
            __ctrl.Visible = False
            Me.__BuildControl__control56(__ctrl.HeaderStyle)
            Me.__BuildControl__control57(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control59(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control60(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control61(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control58() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "SENDERID"
            __ctrl.HeaderText = "Sender ID"
            __ctrl.Visible = True
            Me.__BuildControl__control59(__ctrl.HeaderStyle)
            Me.__BuildControl__control60(__ctrl.HeaderStyle)
            Me.__BuildControl__control61(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control63(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control64(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
            __ctrl.Width = New Unit(30.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control65(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(30.0, UnitType.Percentage)
            __ctrl.CssClass = "Redirect"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control62() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "FILENAME"
            __ctrl.HeaderText = "File Name"
            __ctrl.Visible = True
            Me.__BuildControl__control63(__ctrl.HeaderStyle)
            Me.__BuildControl__control64(__ctrl.HeaderStyle)
            Me.__BuildControl__control65(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control67(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control68(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.Width = New Unit(10.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control69(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.CssClass = "Redirect"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control66() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "NETAMT"
            __ctrl.HeaderText = "Claim Amount"
            __ctrl.Visible = True
            Me.__BuildControl__control67(__ctrl.HeaderStyle)
            Me.__BuildControl__control68(__ctrl.HeaderStyle)
            Me.__BuildControl__control69(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control71(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control72(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.Width = New Unit(10.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control73(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.CssClass = "Redirect"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control70() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "PAIDAMT"
            __ctrl.HeaderText = "Paid Amount"
            __ctrl.Visible = True
            Me.__BuildControl__control71(__ctrl.HeaderStyle)
            Me.__BuildControl__control72(__ctrl.HeaderStyle)
            Me.__BuildControl__control73(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control75(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control76(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.Width = New Unit(10.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control77(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.CssClass = "Redirect"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control74() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "REJ"
            __ctrl.HeaderText = "Rejected Amount"
            __ctrl.Visible = True
            Me.__BuildControl__control75(__ctrl.HeaderStyle)
            Me.__BuildControl__control76(__ctrl.HeaderStyle)
            Me.__BuildControl__control77(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control79(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control80(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
            __ctrl.Width = New Unit(10.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control81(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control78() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "REC_COUNT"
            __ctrl.HeaderText = "No of Claims"
            __ctrl.Visible = True
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Me.__BuildControl__control79(__ctrl.HeaderStyle)
            Me.__BuildControl__control80(__ctrl.HeaderStyle)
            Me.__BuildControl__control81(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control83(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control84(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
            __ctrl.Width = New Unit(10.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control85(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control82() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "TRANS_DATE"
            __ctrl.HeaderText = "Transaction Date"
            __ctrl.Visible = True
            Me.__BuildControl__control83(__ctrl.HeaderStyle)
            Me.__BuildControl__control84(__ctrl.HeaderStyle)
            Me.__BuildControl__control85(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control87(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control88(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
            __ctrl.Width = New Unit(10.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control89(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(7.0, UnitType.Percentage)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control86() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Subdte"
            __ctrl.HeaderText = "File UpLoad Date"
            __ctrl.Visible = True
            Me.__BuildControl__control87(__ctrl.HeaderStyle)
            Me.__BuildControl__control88(__ctrl.HeaderStyle)
            Me.__BuildControl__control89(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control41(ByVal __ctrl As DataGridColumnCollection)
            __ctrl.Add(Me.__BuildControl__control42())
            __ctrl.Add(Me.__BuildControl__control47())
            __ctrl.Add(Me.__BuildControl__control55())
            __ctrl.Add(Me.__BuildControl__control58())
            __ctrl.Add(Me.__BuildControl__control62())
            __ctrl.Add(Me.__BuildControl__control66())
            __ctrl.Add(Me.__BuildControl__control70())
            __ctrl.Add(Me.__BuildControl__control74())
            __ctrl.Add(Me.__BuildControl__control78())
            __ctrl.Add(Me.__BuildControl__control82())
            __ctrl.Add(Me.__BuildControl__control86())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldgremi() As DataGrid
            Dim __ctrl As DataGrid = New DataGrid()
            Me.dgremi = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "dgremi"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "border-collapse: inherit;margin-top:auto;")
            __ctrl.AutoGenerateColumns = False
            __ctrl.BorderStyle = BorderStyle.None
            __ctrl.CellPadding = 10
            __ctrl.GridLines = GridLines.None
            __ctrl.CssClass = "CommonTable dataTable"
            __ctrl.Width = New Unit(98.0, UnitType.Percentage)
            Me.__BuildControl__control37(__ctrl.ItemStyle)
            Me.__BuildControl__control38(__ctrl.AlternatingItemStyle)
            Me.__BuildControl__control39(__ctrl.HeaderStyle)
            Me.__BuildControl__control40(__ctrl.PagerStyle)
            Me.__BuildControl__control41(__ctrl.Columns)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDivdgRemi() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.DivdgRemi = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DivdgRemi"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "LGBorder LGShadow")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;margin-top: 38px; width: 100%;height:420px; padding-top: 10px; background-image: url(../Img/InsuranceDesk.png); margin-left: 2px; background-position: center; background-repeat: no-repeat; background-position-y: 50px;")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControltxtSearchrem())
            __parser.AddParsedSubObject(New LiteralControl("                               " & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControldgremi())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllblRemittanceDet() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("label")
            Me.lblRemittanceDet = __ctrl
            __ctrl.ID = "lblRemittanceDet"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Remittance Details"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllblRemittanceNo() As Label
            Dim __ctrl As Label = New Label()
            Me.lblRemittanceNo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lblRemittanceNo"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllblFileName() As Label
            Dim __ctrl As Label = New Label()
            Me.lblFileName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lblFileName"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllblTransDate() As Label
            Dim __ctrl As Label = New Label()
            Me.lblTransDate = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lblTransDate"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllblClaimCount() As Label
            Dim __ctrl As Label = New Label()
            Me.lblClaimCount = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lblClaimCount"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control90(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "grdAltItemStyle1"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control91(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control92(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "grdItemStyle1"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control93(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control94(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control95(ByVal __ctrl As DataGridPagerStyle)
            __ctrl.CssClass = "pgr"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control98(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control99(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control100(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control101(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
            __ctrl.Width = New Unit(2.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control97() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Slno"
            __ctrl.HeaderText = "Sl#"
            Me.__BuildControl__control98(__ctrl.HeaderStyle)
            Me.__BuildControl__control99(__ctrl.HeaderStyle)
            Me.__BuildControl__control100(__ctrl.HeaderStyle)
            Me.__BuildControl__control101(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control103(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control104(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control102() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Module"
            __ctrl.HeaderText = "Module"
            Me.__BuildControl__control103(__ctrl.HeaderStyle)
            Me.__BuildControl__control104(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control106(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control107(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control105() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "BillNo"
            __ctrl.HeaderText = "BillNo."
            Me.__BuildControl__control106(__ctrl.HeaderStyle)
            Me.__BuildControl__control107(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control109(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control110(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control108() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Billdate"
            __ctrl.HeaderText = "Bill date"
            Me.__BuildControl__control109(__ctrl.HeaderStyle)
            Me.__BuildControl__control110(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control112(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control113(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control111() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "ReferenceNo"
            __ctrl.HeaderText = "Reference No."
            Me.__BuildControl__control112(__ctrl.HeaderStyle)
            Me.__BuildControl__control113(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control115(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control116(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control114() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Cpt_Code"
            __ctrl.HeaderText = "CPT Code"
            Me.__BuildControl__control115(__ctrl.HeaderStyle)
            Me.__BuildControl__control116(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control118(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control119(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control117() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "DenialCode"
            __ctrl.HeaderText = "DenialCode"
            Me.__BuildControl__control118(__ctrl.HeaderStyle)
            Me.__BuildControl__control119(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control121(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control122(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control120() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Denialdesc"
            __ctrl.HeaderText = "Denial Description"
            Me.__BuildControl__control121(__ctrl.HeaderStyle)
            Me.__BuildControl__control122(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control124(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control125(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control123() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Netamount"
            __ctrl.HeaderText = "Claim Amount"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Right
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Right
            __ctrl.DataFormatString = "{0:n}"
            Me.__BuildControl__control124(__ctrl.HeaderStyle)
            Me.__BuildControl__control125(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control127(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control128(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control126() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Copay"
            __ctrl.HeaderText = "Paid Amount"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Right
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Right
            __ctrl.DataFormatString = "{0:n}"
            Me.__BuildControl__control127(__ctrl.HeaderStyle)
            Me.__BuildControl__control128(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control130(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control131(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control129() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "Rej"
            __ctrl.HeaderText = "Rejected Amount"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Right
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Right
            __ctrl.DataFormatString = "{0:n}"
            Me.__BuildControl__control130(__ctrl.HeaderStyle)
            Me.__BuildControl__control131(__ctrl.HeaderStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control96(ByVal __ctrl As DataGridColumnCollection)
            __ctrl.Add(Me.__BuildControl__control97())
            __ctrl.Add(Me.__BuildControl__control102())
            __ctrl.Add(Me.__BuildControl__control105())
            __ctrl.Add(Me.__BuildControl__control108())
            __ctrl.Add(Me.__BuildControl__control111())
            __ctrl.Add(Me.__BuildControl__control114())
            __ctrl.Add(Me.__BuildControl__control117())
            __ctrl.Add(Me.__BuildControl__control120())
            __ctrl.Add(Me.__BuildControl__control123())
            __ctrl.Add(Me.__BuildControl__control126())
            __ctrl.Add(Me.__BuildControl__control129())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDgDetail() As DataGrid
            Dim __ctrl As DataGrid = New DataGrid()
            Me.DgDetail = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DgDetail"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "border-collapse: inherit")
            __ctrl.AutoGenerateColumns = False
            __ctrl.BorderStyle = BorderStyle.None
            __ctrl.CellPadding = 10
            __ctrl.GridLines = GridLines.None
            __ctrl.CssClass = "CommonTable dataTable"
            __ctrl.Width = New Unit(100.0, UnitType.Percentage)
            Me.__BuildControl__control90(__ctrl.AlternatingItemStyle)
            Me.__BuildControl__control93(__ctrl.AlternatingItemStyle)
            Me.__BuildControl__control91(__ctrl.ItemStyle)
            Me.__BuildControl__control92(__ctrl.ItemStyle)
            Me.__BuildControl__control94(__ctrl.HeaderStyle)
            Me.__BuildControl__control95(__ctrl.PagerStyle)
            Me.__BuildControl__control96(__ctrl.Columns)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnExcel() As Button
            Dim __ctrl As Button = New Button()
            Me.btnExcel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btnExcel"
            __ctrl.Text = "Export To Excel"
            __ctrl.CssClass = "NewButton"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 116px;")
            __ctrl.UseSubmitBehavior = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnClose() As Button
            Dim __ctrl As Button = New Button()
            Me.btnClose = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btnClose"
            __ctrl.Text = "Close"
            __ctrl.CssClass = "NewButton"
            __ctrl.UseSubmitBehavior = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDgRemitaDetail() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.DgRemitaDetail = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DgRemitaDetail"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%;height:475px; position: absolute; margin-top: -12px;" & vbCrLf & "                        left: 10px; display: none;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48097, 268, True))
            __parser.AddParsedSubObject(Me.__BuildControllblRemittanceDet())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48365, 582, True))
            __parser.AddParsedSubObject(Me.__BuildControllblRemittanceNo())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48947, 489, True))
            __parser.AddParsedSubObject(Me.__BuildControllblFileName())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49436, 531, True))
            __parser.AddParsedSubObject(Me.__BuildControllblTransDate())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49967, 458, True))
            __parser.AddParsedSubObject(Me.__BuildControllblClaimCount())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(50425, 792, True))
            __parser.AddParsedSubObject(Me.__BuildControlDgDetail())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(51217, 559, True))
            __parser.AddParsedSubObject(Me.__BuildControlbtnExcel())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            __parser.AddParsedSubObject(Me.__BuildControlbtnClose())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control132(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control133(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control134(ByVal __ctrl As TableItemStyle)
            __ctrl.Height = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control135(ByVal __ctrl As DataGridPagerStyle)
            __ctrl.CssClass = "pgr"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control138(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                     SlNo." & vbCrLf & "                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control140() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                              ")
            __ctrl.SetStaticString(1, vbCrLf & "                                          ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control140
            Return __ctrl
        End Function

        Public Sub __DataBind__control140(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As DataGridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, DataGridItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.ItemIndex + 1, System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control139(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.__BuildControl__control140())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control141(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Right
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control142(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control143(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control144(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(5.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control145(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.Width = New Unit(5.0, UnitType.Pixel)
            __ctrl.Wrap = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control137() As TemplateColumn
            Dim __ctrl As TemplateColumn = New TemplateColumn()
            __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control138))
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control139))
            Me.__BuildControl__control141(__ctrl.HeaderStyle)
            Me.__BuildControl__control142(__ctrl.HeaderStyle)
            Me.__BuildControl__control143(__ctrl.HeaderStyle)
            Me.__BuildControl__control144(__ctrl.HeaderStyle)
            Me.__BuildControl__control145(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control147(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control148(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control149(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(20.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control150(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
            __ctrl.Width = New Unit(20.0, UnitType.Pixel)
            __ctrl.Wrap = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control146() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "FileID"
            __ctrl.HeaderText = "FileID"
            Me.__BuildControl__control147(__ctrl.HeaderStyle)
            Me.__BuildControl__control148(__ctrl.HeaderStyle)
            Me.__BuildControl__control149(__ctrl.HeaderStyle)
            Me.__BuildControl__control150(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control152(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        File Name" & vbCrLf & "                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control155() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control155
            Return __ctrl
        End Function

        Public Sub __DataBind__control155(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As DataGridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, DataGridItem)
            target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("FileName"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control154() As HtmlTextArea
            Dim __ctrl As HtmlTextArea = New HtmlTextArea()
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtfilename"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "txtrem")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 250px")
            Dim literal As DataBoundLiteralControl = Me.__BuildControl__control155()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(literal)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control156() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidfilename"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "hidfile")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control156
            Return __ctrl
        End Function

        Public Sub __DataBinding__control156(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As DataGridItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Container = CType(target.BindingContainer, DataGridItem)
            target.Value = System.Convert.ToString(Container.DataItem("FileName"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control153(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControl__control154())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControl__control156())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control157(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control158(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control159(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control160(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(250.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control161(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control151() As TemplateColumn
            Dim __ctrl As TemplateColumn = New TemplateColumn()
            __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control152))
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control153))
            Me.__BuildControl__control157(__ctrl.HeaderStyle)
            Me.__BuildControl__control158(__ctrl.HeaderStyle)
            Me.__BuildControl__control159(__ctrl.HeaderStyle)
            Me.__BuildControl__control160(__ctrl.HeaderStyle)
            Me.__BuildControl__control161(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control163(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control164(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control165(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(15.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control166(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
            __ctrl.Width = New Unit(15.0, UnitType.Pixel)
            __ctrl.Wrap = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control162() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "SenderID"
            __ctrl.HeaderText = "SenderID"
            Me.__BuildControl__control163(__ctrl.HeaderStyle)
            Me.__BuildControl__control164(__ctrl.HeaderStyle)
            Me.__BuildControl__control165(__ctrl.HeaderStyle)
            Me.__BuildControl__control166(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control168(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control169(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control170(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(15.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control171(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
            __ctrl.Width = New Unit(15.0, UnitType.Pixel)
            __ctrl.Wrap = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control167() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "ReceiverID"
            __ctrl.HeaderText = "ReceiverID"
            Me.__BuildControl__control168(__ctrl.HeaderStyle)
            Me.__BuildControl__control169(__ctrl.HeaderStyle)
            Me.__BuildControl__control170(__ctrl.HeaderStyle)
            Me.__BuildControl__control171(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control173(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control174(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control175(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(15.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control176(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
            __ctrl.Width = New Unit(15.0, UnitType.Pixel)
            __ctrl.Wrap = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control172() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "TransactionDate"
            __ctrl.HeaderText = "TransactionDate"
            Me.__BuildControl__control173(__ctrl.HeaderStyle)
            Me.__BuildControl__control174(__ctrl.HeaderStyle)
            Me.__BuildControl__control175(__ctrl.HeaderStyle)
            Me.__BuildControl__control176(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control178(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control179(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control180(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(10.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control181(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.Width = New Unit(10.0, UnitType.Pixel)
            __ctrl.Wrap = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control177() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "RecordCount"
            __ctrl.HeaderText = "RecordCount"
            Me.__BuildControl__control178(__ctrl.HeaderStyle)
            Me.__BuildControl__control179(__ctrl.HeaderStyle)
            Me.__BuildControl__control180(__ctrl.HeaderStyle)
            Me.__BuildControl__control181(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control183(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control184(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control185(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(15.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control186(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
            __ctrl.Width = New Unit(15.0, UnitType.Pixel)
            __ctrl.Wrap = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control182() As BoundColumn
            Dim __ctrl As BoundColumn = New BoundColumn()
            __ctrl.DataField = "IsDownloaded"
            __ctrl.HeaderText = "IsDownloaded"
            Me.__BuildControl__control183(__ctrl.HeaderStyle)
            Me.__BuildControl__control184(__ctrl.HeaderStyle)
            Me.__BuildControl__control185(__ctrl.HeaderStyle)
            Me.__BuildControl__control186(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control189() As Button
            Dim __ctrl As Button = New Button()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btndown"
            __ctrl.CssClass = "btnNormal"
            __ctrl.Text = "Download"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Width = New Unit(85.0, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control190() As Button
            Dim __ctrl As Button = New Button()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BtnDownload"
            __ctrl.CssClass = "f"
            __ctrl.Text = "Download"
            __ctrl.CommandName = "Download"
            __ctrl.UseSubmitBehavior = False
            __ctrl.Width = New Unit(85.0, UnitType.Pixel)
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:none")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control188(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            __parser.AddParsedSubObject(Me.__BuildControl__control189())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            __parser.AddParsedSubObject(Me.__BuildControl__control190())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                       " & vbCrLf & "                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control191(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control192(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control193(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control194(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(30.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control187() As TemplateColumn
            Dim __ctrl As TemplateColumn = New TemplateColumn()
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control188))
            __ctrl.HeaderText = "Download"
            __ctrl.Visible = False
            Me.__BuildControl__control191(__ctrl.HeaderStyle)
            Me.__BuildControl__control192(__ctrl.HeaderStyle)
            Me.__BuildControl__control193(__ctrl.HeaderStyle)
            Me.__BuildControl__control194(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control196(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                     <input type=""checkbox"" id=""chkAllgrid"" class=""chkAllgrid"" title=""Select"" />Select" & vbCrLf & "                                   "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control198() As CheckBox
            Dim __ctrl As CheckBox = New CheckBox()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "chkSelect"
            __ctrl.CssClass = "ChkSub"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control197(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                     "))
            __parser.AddParsedSubObject(Me.__BuildControl__control198())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                   "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control199(ByVal __ctrl As TableItemStyle)
            __ctrl.BackColor = System.Drawing.Color.Gainsboro
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control200(ByVal __ctrl As TableItemStyle)
            __ctrl.Font.Size = New FontUnit(New Unit(12.0, UnitType.Pixel))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control201(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(3.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control202(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(3.0, UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control203(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control204(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control195() As TemplateColumn
            Dim __ctrl As TemplateColumn = New TemplateColumn()
            __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control196))
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control197))
            Me.__BuildControl__control199(__ctrl.HeaderStyle)
            Me.__BuildControl__control200(__ctrl.HeaderStyle)
            Me.__BuildControl__control201(__ctrl.HeaderStyle)
            Me.__BuildControl__control203(__ctrl.HeaderStyle)
            Me.__BuildControl__control202(__ctrl.ItemStyle)
            Me.__BuildControl__control204(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control136(ByVal __ctrl As DataGridColumnCollection)
            __ctrl.Add(Me.__BuildControl__control137())
            __ctrl.Add(Me.__BuildControl__control146())
            __ctrl.Add(Me.__BuildControl__control151())
            __ctrl.Add(Me.__BuildControl__control162())
            __ctrl.Add(Me.__BuildControl__control167())
            __ctrl.Add(Me.__BuildControl__control172())
            __ctrl.Add(Me.__BuildControl__control177())
            __ctrl.Add(Me.__BuildControl__control182())
            __ctrl.Add(Me.__BuildControl__control187())
            __ctrl.Add(Me.__BuildControl__control195())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlgrdList() As DataGrid
            Dim __ctrl As DataGrid = New DataGrid()
            Me.grdList = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "grdList"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "border-collapse: inherit")
            __ctrl.AutoGenerateColumns = False
            __ctrl.BorderStyle = BorderStyle.None
            __ctrl.CellPadding = 10
            __ctrl.GridLines = GridLines.None
            __ctrl.CssClass = "CommonTable dataTable"
            __ctrl.Width = New Unit(100.0, UnitType.Percentage)
            Me.__BuildControl__control132(__ctrl.ItemStyle)
            Me.__BuildControl__control133(__ctrl.AlternatingItemStyle)
            Me.__BuildControl__control134(__ctrl.HeaderStyle)
            Me.__BuildControl__control135(__ctrl.PagerStyle)
            Me.__BuildControl__control136(__ctrl.Columns)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllblc() As Label
            Dim __ctrl As Label = New Label()
            Me.lblc = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "lblc"
            __ctrl.Text = "Note:- Default date selection is 100 days and maximum 500 rows"
            __ctrl.CssClass = "lblcls"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtSave() As Button
            Dim __ctrl As Button = New Button()
            Me.btSave = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btSave"
            __ctrl.CssClass = "NewButton"
            __ctrl.Text = "Download"
            __ctrl.UseSubmitBehavior = False
            __ctrl.TabIndex = 10
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "padding: 5px; height: 37px; width: 100px; top: 0px; left: 1px; ")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnclear() As HtmlInputButton
            Dim __ctrl As HtmlInputButton = New HtmlInputButton()
            Me.btnclear = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
            __ctrl.ID = "btnclear"
            __ctrl.Value = "Clear"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding: 5px; height: 37px; width: 100px;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivdl() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divdl = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "ToolDiv")
            __ctrl.ID = "divdl"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "position: fixed; bottom: -4px; left: -5px; width: 100%; padding: 10px; display:none")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("  " & vbCrLf & "                         "))
            __parser.AddParsedSubObject(Me.__BuildControllblc())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        &nbsp;"))
            __parser.AddParsedSubObject(Me.__BuildControlbtSave())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlbtnclear())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                       " & vbCrLf & "                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltrgrids() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.trgrids = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "trgrids"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "LGBorder LGShadow")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:none;overflow: auto;margin-top: 17px; width: 100%;height:420px; padding-top: 10px; background-image: url(../Img/InsuranceDesk.png); margin-left: 2px; background-position: center; background-repeat: no-repeat; background-position-y: 50px;")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlgrdList())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                         "))
            __parser.AddParsedSubObject(Me.__BuildControldivdl())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control11(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            __parser.AddParsedSubObject(Me.__BuildControldivpleasewait())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            __parser.AddParsedSubObject(Me.__BuildControldivSelection())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            __parser.AddParsedSubObject(Me.__BuildControlDivdgRemi())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            __parser.AddParsedSubObject(Me.__BuildControlDgRemitaDetail())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    " & vbCrLf & "                    "))
            __parser.AddParsedSubObject(Me.__BuildControltrgrids())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <div id=""divSaveMessage"" style="""">" & vbCrLf & "                        Data Saved." & vbCrLf & "                    </div>" & vbCrLf & "                    <div id=""divErrorMessage"" style="""">" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control206() As PostBackTrigger
            Dim __ctrl As PostBackTrigger = New PostBackTrigger()
            __ctrl.ControlID = "cmdProcess"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control207() As PostBackTrigger
            Dim __ctrl As PostBackTrigger = New PostBackTrigger()
            __ctrl.ControlID = "btnExcel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control205(ByVal __ctrl As UpdatePanelTriggerCollection)
            __ctrl.Add(Me.__BuildControl__control206())
            __ctrl.Add(Me.__BuildControl__control207())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlUpdatePanel1() As UpdatePanel
            Dim __ctrl As UpdatePanel = New UpdatePanel()
            Me.UpdatePanel1 = __ctrl
            __ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control11))
            __ctrl.ID = "UpdatePanel1"
            Me.__BuildControl__control205(__ctrl.Triggers)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlCallingPageDiv())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlhdnType())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlhdnMode())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlhdnfileid())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlhdnfilename())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlbtndwnldxml())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        <div id=""div_userMsg"" style=""display: none"">" & vbCrLf & "            <div class=""Clear"">" & vbCrLf & "            </div>" & vbCrLf & "            <div id=""MsgToUserText"">" & vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
            __parser.AddParsedSubObject(Me.__BuildControlScriptManager1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <center>" & vbCrLf & "        <div id=""SummaryDiv"" style=""height: 420px; border: none"">" & vbCrLf & "            "))
            __parser.AddParsedSubObject(Me.__BuildControldivLoadMessage())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(51776, 640, True))
            __parser.AddParsedSubObject(Me.__BuildControlUpdatePanel1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    </center>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As insurance_eclaimremittancedownload_aspx)
            __ctrl.EnableEventValidation = False
            Me.InitializeCulture()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html >" & vbCrLf & "<!DOCTYPE HTML>" & vbCrLf & "<html>" & vbCrLf))
            __parser.AddParsedSubObject(Me.__BuildControlHead1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            __parser.AddParsedSubObject(Me.__BuildControlform1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1372082283
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
