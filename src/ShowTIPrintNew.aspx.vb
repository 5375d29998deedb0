Partial Public Class ShowTIPrintNew
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Print-format implementation chosen by the factory from the posted PrintFormat; it receives
    ''' the transaction keys and builds the report shown in the viewer.
    ''' </summary>
    Private Itip As Fennoren.Shopaid.Interfaces.ITIPrint
    ''' <summary>
    ''' Progress marker set between steps so the rethrown exception message shows how far loading
    ''' got, e.g. "6" means the format was plugged in but not all transaction fields were assigned.
    ''' </summary>
    Private ErrChk As String = ""
    Private Con As System.Data.Common.DbConnection

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' On the first request the posted form fields are copied into ViewState, so postbacks
        ' rebuild the report from the same values.
        If Not IsPostBack Then
            ViewState("PrintFormat") = Request.Form("PrintFormat")
            ViewState("TransactionDate") = Request.Form("TransactionDate")
            ViewState("TransactionNumber") = Request.Form("TransactionNumber")
            ViewState("StoreCode") = Request.Form("StoreCode")
            ViewState("TransactionSeries") = Request.Form("TransactionSeries")
            ViewState("FromStoreCode") = Request.Form("FromStoreCode")
            ErrChk = "3"
            ' Only the optional fields get defaults: TerminalNumber becomes 1 and the text fields
            ' become empty strings, while the transaction keys are stored as posted.
            If Request.Form("TerminalNumber") IsNot Nothing Then
                ViewState("TerminalNumber") = Request.Form("TerminalNumber")
            Else
                ViewState("TerminalNumber") = 1
            End If
            If Request.Form("FilePath") IsNot Nothing Then
                ViewState("FilePath") = Request.Form("FilePath")
            Else
                ViewState("FilePath") = ""
            End If
            If Request.Form("ImagePath") IsNot Nothing Then
                ViewState("ImagePath") = Request.Form("ImagePath")
            Else
                ViewState("ImagePath") = ""
            End If
            If Request.Form("Mode") IsNot Nothing Then
                ViewState("Mode") = Request.Form("Mode")
            Else
                ViewState("Mode") = ""
            End If
            If Request.Form("Type") IsNot Nothing Then
                ViewState("Type") = Request.Form("Type")
            Else
                ViewState("Type") = ""
            End If
            ErrChk = "4"
        End If
        Try
            Con = Fennoren.Web.Help.Helper.GetConnection()
            ' Opened here only if the helper returned it closed; the Finally block closes it on
            ' success and on failure.
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ErrChk = "5"
            Itip = TIPrintFormatFactory.PlugFormat(CStr(ViewState("PrintFormat")))
            ErrChk = "6"
            ' CDate and CInt throw on text they cannot convert, and the Catch turns that into an
            ' ApplicationException carrying the current ErrChk.
            Itip.TransactionDate = CDate(ViewState("TransactionDate"))
            Itip.TransactionNumber = CInt(ViewState("TransactionNumber"))
            Itip.StoreCode = CInt(ViewState("StoreCode"))
            Itip.TransactionSeries = CStr(ViewState("TransactionSeries"))
            Itip.FromStoreCode = CInt(ViewState("FromStoreCode"))
            ErrChk = "7"
            Itip.FilePath = CStr(ViewState("FilePath"))
            Itip.ImagePath = CStr(ViewState("ImagePath"))
            Itip.Mode = CStr(ViewState("Mode"))
            Itip.Type = CStr(ViewState("Type"))
            Itip.TerminalNumber = CInt(ViewState("TerminalNumber"))
            ErrChk = "8"
            ' CType throws, and is caught below, if CreatePrint returns something that is not an
            ' XtraReport.
            rptViewer.Report = CType(Itip.CreatePrint(), DevExpress.XtraReports.UI.XtraReport)
        Catch ex As Exception
            ' Viewer and toolbar are hidden and the result label shown before the wrapped
            ' exception is rethrown with the original message.
            rptViewer.Visible = False
            Reporttoolbar1.Visible = False
            lblResult.Visible = True
            Throw New ApplicationException(CStr("Show To Page" & ex.Message & " ErrChkTransferOut : " & ErrChk & ViewState("PlugFormatText")))
        Finally
            If Con IsNot Nothing Then
                Con.Close()
            End If
        End Try
    End Sub
End Class
