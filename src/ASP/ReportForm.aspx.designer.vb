Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <CompilerGlobalScope()>
    Public Class laundry_reports_reportform_aspx
        Inherits Global.Laundry_Reports_ReportForm

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Laundry/Reports/ReportForm.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/Laundry/Reports/ReportForm.aspx"
                dependencies(1) = "~/Laundry/Reports/ReportForm.aspx.vb"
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

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlTitle
            Dim titleControl As HtmlTitle = New HtmlTitle()
            Dim parser As IParserAccessor = titleControl
            parser.AddParsedSubObject(New LiteralControl("Laundry Reports"))
            Return titleControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As HtmlLink = New HtmlLink()
            link.Href = "../../Css/StyleForms.css"
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim link As HtmlLink = New HtmlLink()
            link.Href = "../../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As HtmlHead = New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim titleControl As HtmlTitle = __BuildControl__control2()
            Dim styleLink As HtmlLink
            Dim themeLink As HtmlLink
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(titleControl)
            styleLink = __BuildControl__control3()
            parser.AddParsedSubObject(styleLink)
            themeLink = __BuildControl__control4()
            parser.AddParsedSubObject(themeLink)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(525, 2954, True))
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim manager As ScriptManager = New ScriptManager()
            ScriptManager1 = manager
            manager.ID = "ScriptManager1"
            Return manager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtScheduleTime() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            txtScheduleTime = input
            input.TemplateControl = Me
            input.ID = "txtScheduleTime"
            CType(input, IAttributeAccessor).SetAttribute("type", "text")
            CType(input, IAttributeAccessor).SetAttribute("tabindex", "1")
            CType(input, IAttributeAccessor).SetAttribute("style", "width: 45%")
            input.Value = "HH:MM"
            CType(input, IAttributeAccessor).SetAttribute("onfocus", "FocusText(this)")
            CType(input, IAttributeAccessor).SetAttribute("onblur", "BlurText(this)")
            Return input
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtRequestUrl() As HtmlTextArea
            Dim area As HtmlTextArea = New HtmlTextArea()
            txtRequestUrl = area
            area.TemplateControl = Me
            area.ID = "txtRequestUrl"
            CType(area, IAttributeAccessor).SetAttribute("readonly", "readonly")
            area.Rows = 3
            CType(area, IAttributeAccessor).SetAttribute("style", "width: 90%; word-wrap: break-word;" & vbCrLf & "                                        white-space: pre-wrap;")
            Return area
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtMailTo() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            txtMailTo = input
            input.TemplateControl = Me
            input.ID = "txtMailTo"
            CType(input, IAttributeAccessor).SetAttribute("tabindex", "2")
            CType(input, IAttributeAccessor).SetAttribute("type", "text")
            CType(input, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return input
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtMailCc() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            txtMailCc = input
            input.TemplateControl = Me
            input.ID = "txtMailCc"
            CType(input, IAttributeAccessor).SetAttribute("tabindex", "3")
            CType(input, IAttributeAccessor).SetAttribute("type", "text")
            CType(input, IAttributeAccessor).SetAttribute("style", "width: 90%")
            Return input
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtMailBcc() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            txtMailBcc = input
            input.TemplateControl = Me
            input.ID = "txtMailBcc"
            CType(input, IAttributeAccessor).SetAttribute("tabindex", "4")
            CType(input, IAttributeAccessor).SetAttribute("type", "text")
            CType(input, IAttributeAccessor).SetAttribute("style", "width: 90%")
            Return input
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnSave() As HtmlInputSubmit
            Dim button As HtmlInputSubmit = New HtmlInputSubmit()
            btnSave = button
            button.TemplateControl = Me
            CType(button, IAttributeAccessor).SetAttribute("type", "submit")
            button.ID = "btnSave"
            CType(button, IAttributeAccessor).SetAttribute("tabindex", "5")
            CType(button, IAttributeAccessor).SetAttribute("class", "btnNormal")
            button.Value = "Save"
            CType(button, IAttributeAccessor).SetAttribute("onclick", "return schduleValidation()")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnCancel() As HtmlInputButton
            Dim button As HtmlInputButton = New HtmlInputButton()
            btnCancel = button
            button.TemplateControl = Me
            CType(button, IAttributeAccessor).SetAttribute("type", "button")
            button.ID = "btnCancel"
            CType(button, IAttributeAccessor).SetAttribute("tabindex", "6")
            CType(button, IAttributeAccessor).SetAttribute("class", "btnNormal")
            CType(button, IAttributeAccessor).SetAttribute("onclick", "ShowSchedule(false)")
            button.Value = "Cancel"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Control)
            Dim scheduleTime As HtmlInputText
            Dim requestUrl As HtmlTextArea
            Dim mailTo As HtmlInputText
            Dim mailCc As HtmlInputText
            Dim mailBcc As HtmlInputText
            Dim saveButton As HtmlInputSubmit
            Dim cancelButton As HtmlInputButton
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3747, 1132, True))
            scheduleTime = __BuildControltxtScheduleTime()
            parser.AddParsedSubObject(scheduleTime)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5072, 410, True))
            requestUrl = __BuildControltxtRequestUrl()
            parser.AddParsedSubObject(requestUrl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5672, 406, True))
            mailTo = __BuildControltxtMailTo()
            parser.AddParsedSubObject(mailTo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6162, 406, True))
            mailCc = __BuildControltxtMailCc()
            parser.AddParsedSubObject(mailCc)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6651, 407, True))
            mailBcc = __BuildControltxtMailBcc()
            parser.AddParsedSubObject(mailBcc)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7142, 224, True))
            saveButton = __BuildControlbtnSave()
            parser.AddParsedSubObject(saveButton)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                    "))
            cancelButton = __BuildControlbtnCancel()
            parser.AddParsedSubObject(cancelButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As AsyncPostBackTrigger
            Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
            trigger.ControlID = "btnSave"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As UpdatePanelTriggerCollection)
            __ctrl.Add(__BuildControl__control7())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel() As Global.System.Web.UI.UpdatePanel
            Dim panel As Global.System.Web.UI.UpdatePanel = New Global.System.Web.UI.UpdatePanel()
            UpdatePanel = panel
            panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control5))
            panel.ID = "UpdatePanel"
            panel.UpdateMode = UpdatePanelUpdateMode.Conditional
            __BuildControl__control6(panel.Triggers)
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllblbaner() As HtmlGenericControl
            Dim label As HtmlGenericControl = New HtmlGenericControl("label")
            lblbaner = label
            label.ID = "lblbaner"
            Dim parser As IParserAccessor = label
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    Collection Report" & vbCrLf & "                                "))
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllblTbl1() As Label
            Dim label As Label = New Label()
            lblTbl1 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "lblTbl1"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlTbl1() As DropDownList
            Dim list As DropDownList = New DropDownList()
            ddlTbl1 = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "ddlTbl1"
            list.Width = New Unit(250.0, UnitType.Pixel)
            list.TabIndex = 1
            Return list
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllblText() As Label
            Dim label As Label = New Label()
            lblText = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "lblText"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtValue() As TextBox
            Dim box As TextBox = New TextBox()
            txtValue = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "txtValue"
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllblTbl2() As Label
            Dim label As Label = New Label()
            lblTbl2 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "lblTbl2"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlTbl2() As DropDownList
            Dim list As DropDownList = New DropDownList()
            ddlTbl2 = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "ddlTbl2"
            list.Width = New Unit(250.0, UnitType.Pixel)
            list.TabIndex = 1
            Return list
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControldivCombo1() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            divCombo1 = div
            div.ID = "divCombo1"
            CType(div, IAttributeAccessor).SetAttribute("style", "display: none; visibility: visible; width: 100%;" & vbCrLf & "                                                float: left; padding-top: 5px;margin-bottom:20px;")
            Dim table1Label As Label
            Dim table1List As DropDownList
            Dim textLabel As Label
            Dim valueBox As TextBox
            Dim table2Label As Label
            Dim table2List As DropDownList
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8984, 362, True))
            table1Label = __BuildControllblTbl1()
            parser.AddParsedSubObject(table1Label)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td align=""left"" style=""width: 35%; height: 25px;"">" & vbCrLf & "                                                            "))
            table1List = __BuildControlddlTbl1()
            parser.AddParsedSubObject(table1List)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9699, 232, True))
            textLabel = __BuildControllblText()
            parser.AddParsedSubObject(textLabel)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td align=""left"" style=""width: 35%; height: 25px;"">" & vbCrLf & "                                                            "))
            valueBox = __BuildControltxtValue()
            parser.AddParsedSubObject(valueBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </td>" & vbCrLf & "                                                         <td align=""right"" style=""width: 10%; height: 25px;visibility:hidden;"">" & vbCrLf & "                                                            "))
            table2Label = __BuildControllblTbl2()
            parser.AddParsedSubObject(table2Label)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10545, 229, True))
            table2List = __BuildControlddlTbl2()
            parser.AddParsedSubObject(table2List)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </td>" & vbCrLf & "                                                    </tr>" & vbCrLf & "                                                </table>" & vbCrLf & "                                            "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtfrm() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            txtfrm = input
            CType(input, IAttributeAccessor).SetAttribute("class", "inputCalendar")
            CType(input, IAttributeAccessor).SetAttribute("onkeypress", "numSlashOnly();")
            input.ID = "txtfrm"
            CType(input, IAttributeAccessor).SetAttribute("tabindex", "1")
            input.MaxLength = 10
            input.Name = "txtfrm"
            CType(input, IAttributeAccessor).SetAttribute("style", "width: 96px;")
            Return input
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtto() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            txtto = input
            CType(input, IAttributeAccessor).SetAttribute("class", "inputCalendar")
            CType(input, IAttributeAccessor).SetAttribute("onkeypress", "numSlashOnly();")
            input.ID = "txtto"
            CType(input, IAttributeAccessor).SetAttribute("tabindex", "1")
            input.MaxLength = 10
            input.Name = "txtto"
            CType(input, IAttributeAccessor).SetAttribute("style", "width: 96px;")
            Return input
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlchkPending() As HtmlInputCheckBox
            Dim check As HtmlInputCheckBox = New HtmlInputCheckBox()
            chkPending = check
            CType(check, IAttributeAccessor).SetAttribute("type", "checkbox")
            CType(check, IAttributeAccessor).SetAttribute("style", "border: 1px solid gray; margin-left: 20%;")
            check.ID = "chkPending"
            check.Checked = True
            CType(check, IAttributeAccessor).SetAttribute("title", "")
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLBLPendingOnly() As Label
            Dim label As Label = New Label()
            LBLPendingOnly = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "LBLPendingOnly"
            label.Text = "Pending Only"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As HtmlTableCell
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 24px;")
            cell.VAlign = "bottom"
            cell.ColSpan = 4
            cell.Align = "center"
            Dim pendingCheck As HtmlInputCheckBox
            Dim pendingLabel As Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            pendingCheck = __BuildControlchkPending()
            parser.AddParsedSubObject(pendingCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            pendingLabel = __BuildControlLBLPendingOnly()
            parser.AddParsedSubObject(pendingLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(__BuildControl__control9())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRowforPendingUI() As HtmlTableRow
            Dim row As HtmlTableRow = New HtmlTableRow()
            RowforPendingUI = row
            row.ID = "RowforPendingUI"
            row.Visible = False
            __BuildControl__control8(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControldivdate() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            divdate = div
            div.ID = "divdate"
            CType(div, IAttributeAccessor).SetAttribute("style", "display: none; visibility: hidden; width: 100%;")
            Dim fromDate As HtmlInputText
            Dim toDate As HtmlInputText
            Dim pendingRow As HtmlTableRow
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11255, 668, True))
            fromDate = __BuildControltxtfrm()
            parser.AddParsedSubObject(fromDate)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12137, 537, True))
            toDate = __BuildControltxtto()
            parser.AddParsedSubObject(toDate)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12886, 173, True))
            pendingRow = __BuildControlRowforPendingUI()
            parser.AddParsedSubObject(pendingRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </table>" & vbCrLf & "                                            "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllblTextHide() As Label
            Dim label As Label = New Label()
            lblTextHide = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "lblTextHide"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtValueHide() As TextBox
            Dim box As TextBox = New TextBox()
            txtValueHide = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "txtValueHide"
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllblText1() As Label
            Dim label As Label = New Label()
            lblText1 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "lblText1"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtValue1() As TextBox
            Dim box As TextBox = New TextBox()
            txtValue1 = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "txtValue1"
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControldivTextBox() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            divTextBox = div
            div.ID = "divTextBox"
            CType(div, IAttributeAccessor).SetAttribute("style", "display: none; visibility: hidden; width: 100%;" & vbCrLf & "                                                float: left; padding-top: 5px;")
            Dim hideLabel As Label
            Dim hideBox As TextBox
            Dim text1Label As Label
            Dim value1Box As TextBox
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14085, 359, True))
            hideLabel = __BuildControllblTextHide()
            parser.AddParsedSubObject(hideLabel)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td align=""left"" style=""width: 35%; height: 25px;"">" & vbCrLf & "                                                            "))
            hideBox = __BuildControltxtValueHide()
            parser.AddParsedSubObject(hideBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td align=""right"" style=""width: 10%; height: 25px;"">" & vbCrLf & "                                                            "))
            text1Label = __BuildControllblText1()
            parser.AddParsedSubObject(text1Label)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                                        </td>" & vbCrLf & "                                                        <td align=""left"" style=""width: 45%; height: 25px;"">" & vbCrLf & "                                                            "))
            value1Box = __BuildControltxtValue1()
            parser.AddParsedSubObject(value1Box)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </td>" & vbCrLf & "                                                    </tr>" & vbCrLf & "                                                </table>" & vbCrLf & "                                            "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "grdAltItemStyle"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "grdItemStyle"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "grdHeader"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <input type=""checkbox"" id=""ChkSelect"" onclick=""CheckAll(this.checked)"" />" & vbCrLf & "                                                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As CheckBox
            Dim check As CheckBox = New CheckBox()
            check.TemplateControl = Me
            check.ApplyStyleSheetSkin(Me)
            check.ID = "chkloc"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Control)
            Dim check As CheckBox
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
            check = __BuildControl__control17()
            parser.AddParsedSubObject(check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(5.0, UnitType.Pixel)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As TemplateColumn
            Dim column As TemplateColumn = New TemplateColumn()
            column.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control15))
            column.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control16))
            __BuildControl__control18(column.HeaderStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                                    <label id=""lblTitle"" style=""text-align: left"">" & vbCrLf & "                                                                        ")
            literal.SetStaticString(1, "</label>" & vbCrLf & "                                                                ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control21
            Return literal
        End Function

        Public Sub __DataBind__control21(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            target.SetDataBoundString(0, GrdHead())
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(__BuildControl__control21())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As TextBox
            Dim box As TextBox = New TextBox()
            box.TemplateControl = Me
            box.ApplyStyleSheetSkin(Me)
            box.ID = "txtvalue"
            box.Width = New Unit(97.0, UnitType.Percentage)
            box.BorderStyle = BorderStyle.None
            box.ReadOnly = True
            AddHandler box.DataBinding, AddressOf Me.__DataBinding__control23
            Return box
        End Function

        Public Sub __DataBinding__control23(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As DataGridItem
            Dim target As TextBox = CType(sender, TextBox)
            container = CType(target.BindingContainer, DataGridItem)
            target.Text = Convert.ToString(DataBinder.Eval(container, "DataItem.displayfield"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            input.TemplateControl = Me
            input.ID = "hidden2"
            CType(input, IAttributeAccessor).SetAttribute("style", "visibility: hidden; width: 1px; height: 1px")
            CType(input, IAttributeAccessor).SetAttribute("type", "text")
            input.Size = 1
            AddHandler input.DataBinding, AddressOf Me.__DataBinding__control24
            Return input
        End Function

        Public Sub __DataBinding__control24(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As DataGridItem
            Dim target As HtmlInputText = CType(sender, HtmlInputText)
            container = CType(target.BindingContainer, DataGridItem)
            target.Value = Convert.ToString(DataBinder.Eval(container, "DataItem.valuefield"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As Control)
            Dim valueBox As TextBox
            Dim valueHidden As HtmlInputText
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
            valueBox = __BuildControl__control23()
            parser.AddParsedSubObject(valueBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
            valueHidden = __BuildControl__control24()
            parser.AddParsedSubObject(valueHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As TemplateColumn
            Dim column As TemplateColumn = New TemplateColumn()
            column.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control20))
            column.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control22))
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As DataGridColumnCollection)
            __ctrl.Add(__BuildControl__control14())
            __ctrl.Add(__BuildControl__control19())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlgrdList() As DataGrid
            Dim grid As DataGrid = New DataGrid()
            grdList = grid
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "grdList"
            grid.TabIndex = 3
            grid.CssClass = "grdDetails"
            grid.Width = New Unit(100.0, UnitType.Percentage)
            grid.AutoGenerateColumns = False
            grid.BorderStyle = BorderStyle.None
            __BuildControl__control10(grid.AlternatingItemStyle)
            __BuildControl__control11(grid.ItemStyle)
            __BuildControl__control12(grid.HeaderStyle)
            __BuildControl__control13(grid.Columns)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlcriteria1() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            criteria1 = div
            div.ID = "criteria1"
            CType(div, IAttributeAccessor).SetAttribute("style", "overflow: auto; float: right; width: 100%;" & vbCrLf & "                                                    height: 243px; text-align: right;")
            Dim grid As DataGrid
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            grid = __BuildControlgrdList()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlgrdcriteria1() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            grdcriteria1 = div
            div.ID = "grdcriteria1"
            CType(div, IAttributeAccessor).SetAttribute("style", "display: none; visibility: hidden; width: 45%; text-align: right;" & vbCrLf & "                                                float: left; padding: 5px; border: 1px solid #ccc; background-color: #EEEEEE;" & vbCrLf & "                                                margin: 20px 7px 7px 7px;")
            Dim criteriaDiv As HtmlGenericControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15959, 49, True))
            criteriaDiv = __BuildControlcriteria1()
            parser.AddParsedSubObject(criteriaDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlimg2() As HtmlImage
            Dim image As HtmlImage = New HtmlImage()
            img2 = image
            image.ID = "img2"
            image.Alt = "Search"
            image.Src = "../img/SearchSmall.png"
            CType(image, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;" & vbCrLf & "                                                        border: 0; margin-left: -22px;")
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "grdAltItemStyle"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "grdItemStyle"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "grdHeader"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control30(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <input type=""checkbox"" id=""ChkSelect"" onclick=""CheckAll1(this.checked)"" />" & vbCrLf & "                                                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As CheckBox
            Dim check As CheckBox = New CheckBox()
            check.TemplateControl = Me
            check.ApplyStyleSheetSkin(Me)
            check.ID = "Chksta"
            Return check
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As Control)
            Dim check As CheckBox
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
            check = __BuildControl__control32()
            parser.AddParsedSubObject(check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control33(ByVal __ctrl As TableItemStyle)
            __ctrl.Width = New Unit(5.0, UnitType.Pixel)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As TemplateColumn
            Dim column As TemplateColumn = New TemplateColumn()
            column.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control30))
            column.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control31))
            __BuildControl__control33(column.HeaderStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                                    <label id=""lblTitle"" style=""text-align: left"">" & vbCrLf & "                                                                        ")
            literal.SetStaticString(1, "</label>" & vbCrLf & "                                                                ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control36
            Return literal
        End Function

        Public Sub __DataBind__control36(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            target.SetDataBoundString(0, GrdHead2())
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(__BuildControl__control36())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As TextBox
            Dim box As TextBox = New TextBox()
            box.TemplateControl = Me
            box.ApplyStyleSheetSkin(Me)
            box.ID = "txtitems"
            box.BorderStyle = BorderStyle.None
            box.Width = New Unit(97.0, UnitType.Percentage)
            box.ReadOnly = True
            AddHandler box.DataBinding, AddressOf Me.__DataBinding__control38
            Return box
        End Function

        Public Sub __DataBinding__control38(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As DataGridItem
            Dim target As TextBox = CType(sender, TextBox)
            container = CType(target.BindingContainer, DataGridItem)
            target.Text = Convert.ToString(DataBinder.Eval(container, "DataItem.displayfield"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As HtmlInputText
            Dim input As HtmlInputText = New HtmlInputText()
            input.TemplateControl = Me
            input.ID = "hidden1"
            CType(input, IAttributeAccessor).SetAttribute("style", "visibility: hidden; width: 1%; height: 1px")
            CType(input, IAttributeAccessor).SetAttribute("type", "text")
            input.Size = 1
            AddHandler input.DataBinding, AddressOf Me.__DataBinding__control39
            Return input
        End Function

        Public Sub __DataBinding__control39(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As DataGridItem
            Dim target As HtmlInputText = CType(sender, HtmlInputText)
            container = CType(target.BindingContainer, DataGridItem)
            target.Value = Convert.ToString(DataBinder.Eval(container, "DataItem.valuefield"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control37(ByVal __ctrl As Control)
            Dim itemsBox As TextBox
            Dim itemsHidden As HtmlInputText
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
            itemsBox = __BuildControl__control38()
            parser.AddParsedSubObject(itemsBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
            itemsHidden = __BuildControl__control39()
            parser.AddParsedSubObject(itemsHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As TemplateColumn
            Dim column As TemplateColumn = New TemplateColumn()
            column.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control35))
            column.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control37))
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As BoundColumn
            Dim column As BoundColumn = New BoundColumn()
            column.Visible = False
            column.DataField = "valuefield"
            column.HeaderText = "groupcode"
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As DataGridColumnCollection)
            __ctrl.Add(__BuildControl__control29())
            __ctrl.Add(__BuildControl__control34())
            __ctrl.Add(__BuildControl__control40())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlgrdList1() As DataGrid
            Dim grid As DataGrid = New DataGrid()
            grdList1 = grid
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "grdList1"
            grid.TabIndex = 4
            grid.CssClass = "grdDetails"
            grid.Width = New Unit(100.0, UnitType.Percentage)
            grid.AutoGenerateColumns = False
            grid.BorderStyle = BorderStyle.None
            __BuildControl__control25(grid.AlternatingItemStyle)
            __BuildControl__control26(grid.ItemStyle)
            __BuildControl__control27(grid.HeaderStyle)
            __BuildControl__control28(grid.Columns)
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlcriteria2() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            criteria2 = div
            div.ID = "criteria2"
            CType(div, IAttributeAccessor).SetAttribute("style", "overflow: auto; width: 100%; float: right;" & vbCrLf & "                                                    height: 243px; text-align: right;")
            Dim grid As DataGrid
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            grid = __BuildControlgrdList1()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlgridcriteria2() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            gridcriteria2 = div
            div.ID = "gridcriteria2"
            CType(div, IAttributeAccessor).SetAttribute("style", "display: none; visibility: hidden; width: 45%; float: right;" & vbCrLf & "                                                text-align: right; padding: 5px; border: 1px solid #ccc; background-color: #EEEEEE;" & vbCrLf & "                                                margin: 20px 7px 7px 7px;")
            Dim searchImage As HtmlImage
            Dim criteriaDiv As HtmlGenericControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19645, 53, True))
            searchImage = __BuildControlimg2()
            parser.AddParsedSubObject(searchImage)
            parser.AddParsedSubObject(New LiteralControl("</a>" & vbCrLf & "                                                "))
            criteriaDiv = __BuildControlcriteria2()
            parser.AddParsedSubObject(criteriaDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidgridname2() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidgridname2 = hidden
            hidden.ID = "hidgridname2"
            CType(hidden, IAttributeAccessor).SetAttribute("style", "width: 13px")
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            Return hidden
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidgridname() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidgridname = hidden
            hidden.ID = "hidgridname"
            CType(hidden, IAttributeAccessor).SetAttribute("style", "width: 13px")
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            Return hidden
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidComboname1() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidComboname1 = hidden
            hidden.ID = "hidComboname1"
            CType(hidden, IAttributeAccessor).SetAttribute("style", "width: 13px")
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            Return hidden
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidComboname2() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidComboname2 = hidden
            hidden.ID = "hidComboname2"
            CType(hidden, IAttributeAccessor).SetAttribute("style", "width: 13px")
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            Return hidden
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidTextBox() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidTextBox = hidden
            hidden.ID = "hidTextBox"
            CType(hidden, IAttributeAccessor).SetAttribute("style", "width: 13px")
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            Return hidden
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidTextBox1() As HtmlInputHidden
            Dim hidden As HtmlInputHidden = New HtmlInputHidden()
            hidTextBox1 = hidden
            hidden.ID = "hidTextBox1"
            CType(hidden, IAttributeAccessor).SetAttribute("style", "width: 13px")
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            Return hidden
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnPreview() As HtmlInputButton
            Dim button As HtmlInputButton = New HtmlInputButton()
            btnPreview = button
            button.ID = "btnPreview"
            CType(button, IAttributeAccessor).SetAttribute("type", "button")
            button.Value = "Preview"
            CType(button, IAttributeAccessor).SetAttribute("class", "btnNormal")
            CType(button, IAttributeAccessor).SetAttribute("style", "width: 80px")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnClose() As HtmlInputButton
            Dim button As HtmlInputButton = New HtmlInputButton()
            btnClose = button
            button.ID = "btnClose"
            CType(button, IAttributeAccessor).SetAttribute("type", "button")
            button.Value = "Close"
            CType(button, IAttributeAccessor).SetAttribute("class", "btnNormal")
            CType(button, IAttributeAccessor).SetAttribute("style", "width: 80px")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim pageForm As HtmlForm = New HtmlForm()
            form1 = pageForm
            pageForm.ID = "form1"
            Dim manager As ScriptManager
            Dim gridNameHidden As HtmlInputHidden
            Dim combo1Hidden As HtmlInputHidden
            Dim combo2Hidden As HtmlInputHidden
            Dim textBoxHidden As HtmlInputHidden
            Dim textBox1Hidden As HtmlInputHidden
            Dim previewButton As HtmlInputButton
            Dim closeButton As HtmlInputButton
            Dim panel As Global.System.Web.UI.UpdatePanel
            Dim banerLabel As HtmlGenericControl
            Dim comboDiv As HtmlGenericControl
            Dim dateDiv As HtmlGenericControl
            Dim textBoxDiv As HtmlGenericControl
            Dim criteria1Div As HtmlGenericControl
            Dim criteria2Div As HtmlGenericControl
            Dim gridName2Hidden As HtmlInputHidden
            Dim parser As IParserAccessor = pageForm
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        <center>" & vbCrLf & "            "))
            manager = __BuildControlScriptManager1()
            parser.AddParsedSubObject(manager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            panel = __BuildControlUpdatePanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8096, 383, True))
            banerLabel = __BuildControllblbaner()
            parser.AddParsedSubObject(banerLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8610, 184, True))
            comboDiv = __BuildControldivCombo1()
            parser.AddParsedSubObject(comboDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                            "))
            dateDiv = __BuildControldivdate()
            parser.AddParsedSubObject(dateDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            textBoxDiv = __BuildControldivTextBox()
            parser.AddParsedSubObject(textBoxDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                            "))
            criteria1Div = __BuildControlgrdcriteria1()
            parser.AddParsedSubObject(criteria1Div)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            criteria2Div = __BuildControlgridcriteria2()
            parser.AddParsedSubObject(criteria2Div)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23443, 183, True))
            gridName2Hidden = __BuildControlhidgridname2()
            parser.AddParsedSubObject(gridName2Hidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            gridNameHidden = __BuildControlhidgridname()
            parser.AddParsedSubObject(gridNameHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            combo1Hidden = __BuildControlhidComboname1()
            parser.AddParsedSubObject(combo1Hidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            combo2Hidden = __BuildControlhidComboname2()
            parser.AddParsedSubObject(combo2Hidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            textBoxHidden = __BuildControlhidTextBox()
            parser.AddParsedSubObject(textBoxHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            textBox1Hidden = __BuildControlhidTextBox1()
            parser.AddParsedSubObject(textBox1Hidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            previewButton = __BuildControlbtnPreview()
            parser.AddParsedSubObject(previewButton)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                                        "))
            closeButton = __BuildControlbtnClose()
            parser.AddParsedSubObject(closeButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24697, 337, True))
            Return pageForm
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As laundry_reports_reportform_aspx)
            Me.InitializeCulture()
            Dim head As HtmlHead
            Dim pageForm As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            pageForm = __BuildControlform1()
            parser.AddParsedSubObject(pageForm)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -276284113
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
