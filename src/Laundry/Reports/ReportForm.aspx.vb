Public Class Laundry_Reports_ReportForm
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents ScriptManager1 As ScriptManager
    Protected WithEvents UpdatePanel As UpdatePanel
    Protected WithEvents txtScheduleTime As HtmlInputText
    Protected WithEvents txtRequestUrl As HtmlTextArea
    Protected WithEvents txtMailTo As HtmlInputText
    Protected WithEvents txtMailCc As HtmlInputText
    Protected WithEvents txtMailBcc As HtmlInputText
    Protected WithEvents btnSave As HtmlInputSubmit
    Protected WithEvents btnCancel As HtmlInputButton
    Protected WithEvents lblbaner As HtmlGenericControl
    Protected WithEvents lblTbl1 As Label
    Protected WithEvents ddlTbl1 As DropDownList
    Protected WithEvents lblText As Label
    Protected WithEvents txtValue As TextBox
    Protected WithEvents lblTbl2 As Label
    Protected WithEvents ddlTbl2 As DropDownList
    Protected WithEvents divCombo1 As HtmlGenericControl
    Protected WithEvents txtfrm As HtmlInputText
    Protected WithEvents txtto As HtmlInputText
    Protected WithEvents chkPending As HtmlInputCheckBox
    Protected WithEvents LBLPendingOnly As Label
    Protected WithEvents RowforPendingUI As HtmlTableRow
    Protected WithEvents divdate As HtmlGenericControl
    Protected WithEvents lblTextHide As Label
    Protected WithEvents txtValueHide As TextBox
    Protected WithEvents lblText1 As Label
    Protected WithEvents txtValue1 As TextBox
    Protected WithEvents divTextBox As HtmlGenericControl
    Protected WithEvents grdList As DataGrid
    Protected WithEvents criteria1 As HtmlGenericControl
    Protected WithEvents grdcriteria1 As HtmlGenericControl
    Protected WithEvents img2 As HtmlImage
    Protected WithEvents grdList1 As DataGrid
    Protected WithEvents criteria2 As HtmlGenericControl
    Protected WithEvents gridcriteria2 As HtmlGenericControl
    Protected WithEvents hidgridname2 As HtmlInputHidden
    Protected WithEvents hidgridname As HtmlInputHidden
    Protected WithEvents hidComboname1 As HtmlInputHidden
    Protected WithEvents hidComboname2 As HtmlInputHidden
    Protected WithEvents hidTextBox As HtmlInputHidden
    Protected WithEvents hidTextBox1 As HtmlInputHidden
    Protected WithEvents btnPreview As HtmlInputButton
    Protected WithEvents btnClose As HtmlInputButton
    Protected WithEvents form1 As HtmlForm

    Protected Function GrdHead() As String
        Return hidgridname.Value
    End Function

    Protected Function GrdHead2() As String
        Return hidgridname2.Value
    End Function

End Class
