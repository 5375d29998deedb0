' Stand-in for the DevExpress XtraReports 8.2 web controls. ReportViewer writes its report as plain
' HTML, band by band in print order, one element a control with the control's Name in data-name; no
' layout, fonts, borders, pictures, paging, printing or export. ReportToolbar renders nothing.
Imports System.Web
Imports System.Web.UI
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportViewer
        Inherits Control

        Private Shared ReadOnly PrintOrder As Type() = {GetType(ReportHeaderBand), GetType(PageHeaderBand), _
            GetType(GroupHeaderBand), GetType(DetailBand), GetType(ReportFooterBand), GetType(PageFooterBand), _
            GetType(BottomMarginBand)}

        Public Property Report As XtraReport

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then
                Return
            End If
            ' Without a DataTable the detail band prints once, unbound.
            Dim rows As IEnumerable = New DataRow() {Nothing}
            If TypeOf Report.DataSource Is DataTable Then
                rows = CType(Report.DataSource, DataTable).Rows
            End If
            For Each bandType As Type In PrintOrder
                For Each band As Band In Report.Bands
                    If band.GetType() IsNot bandType Then
                        Continue For
                    End If
                    If TypeOf band Is DetailBand Then
                        For Each row As DataRow In rows
                            WriteControl(writer, band, row)
                        Next
                    Else
                        WriteControl(writer, band, Nothing)
                    End If
                Next
            Next
        End Sub

        Private Shared Sub WriteControl(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
            Dim text As String = control.Text
            For Each binding As XRBinding In control.DataBindings
                If binding.PropertyName = "Text" AndAlso row IsNot Nothing Then
                    Dim value As Object = row(binding.DataMember)
                    text = If(IsDBNull(value), "", Convert.ToString(value))
                End If
            Next
            writer.Write("<" & control.TagName & " data-name=""" & HttpUtility.HtmlAttributeEncode(control.Name) & """>")
            writer.Write(HttpUtility.HtmlEncode(text).Replace(vbCrLf, vbLf).Replace(vbLf, "<br />"))
            For Each child As XRControl In control.Children
                WriteControl(writer, child, row)
            Next
            writer.Write("</" & control.TagName & ">")
        End Sub
    End Class

    Public Class ReportToolbar
        Inherits Control

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        End Sub
    End Class

End Namespace
