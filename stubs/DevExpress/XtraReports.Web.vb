' Stand-in for DevExpress XtraReports 8.2 (DevExpress.XtraReports.Web), which no registry here serves:
' a toolbar that only names its viewer, and a viewer that writes its report as plain HTML.
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportToolbar
        Inherits WebControl

        Public Property ReportViewerID As String
    End Class

    ''' <summary>
    ''' Writes the report's bands in print order: the report header, the detail band once for each
    ''' row of the DataSource's DataMember table, the report footer and the bottom margin.
    ''' </summary>
    Public Class ReportViewer
        Inherits WebControl

        Private Shared ReadOnly BandOrder() As Type = {GetType(ReportHeaderBand), GetType(DetailBand), GetType(ReportFooterBand), GetType(BottomMarginBand)}

        Public Property Report As XtraReport

        Protected Overrides ReadOnly Property TagKey() As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            If Report.Watermark.Text <> "" Then WriteBlock(writer, HtmlTextWriterTag.Div, "watermark", Report.Watermark.ForeColor, Report.Watermark.Text)
            For Each bandType As Type In BandOrder
                For Each band As Band In Report.Bands.Where(Function(b) b.GetType() Is bandType)
                    If TypeOf band Is DetailBand AndAlso Report.DataSource IsNot Nothing Then
                        For Each row As DataRow In CType(Report.DataSource, DataSet).Tables(Report.DataMember).Rows
                            WriteControls(writer, band.Controls, row)
                        Next
                    Else
                        WriteControls(writer, band.Controls, Nothing)
                    End If
                Next
            Next
        End Sub

        Private Shared Sub WriteControls(ByVal writer As HtmlTextWriter, ByVal controls As IEnumerable(Of XRControl), ByVal row As DataRow)
            For Each control As XRControl In controls.OrderBy(Function(c) c.Location.Y).ThenBy(Function(c) c.Location.X)
                If TypeOf control Is XRTable Then
                    writer.RenderBeginTag(HtmlTextWriterTag.Table)
                    For Each tableRow As XRTableRow In CType(control, XRTable).Rows
                        writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                        For Each cell As XRTableCell In tableRow.Cells
                            WriteBlock(writer, HtmlTextWriterTag.Td, cell.Name, cell.ForeColor, If(cell.Controls.Count = 0, TextOf(cell, row), ""), False)
                            WriteControls(writer, cell.Controls, row)
                            writer.RenderEndTag()
                        Next
                        writer.RenderEndTag()
                    Next
                    writer.RenderEndTag()
                ElseIf TypeOf control Is XRPictureBox Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Src, CType(control, XRPictureBox).ImageUrl)
                    writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
                    writer.RenderBeginTag(HtmlTextWriterTag.Img)
                    writer.RenderEndTag()
                Else
                    WriteBlock(writer, HtmlTextWriterTag.Div, control.Name, control.ForeColor, TextOf(control, row))
                End If
            Next
        End Sub

        Private Shared Sub WriteBlock(ByVal writer As HtmlTextWriter, ByVal tag As HtmlTextWriterTag, ByVal cssClass As String, ByVal color As Color, ByVal text As String, Optional ByVal close As Boolean = True)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, cssClass)
            If Not color.IsEmpty Then writer.AddStyleAttribute(HtmlTextWriterStyle.Color, ColorTranslator.ToHtml(color))
            writer.RenderBeginTag(tag)
            writer.WriteEncodedText(text)
            If close Then writer.RenderEndTag()
        End Sub

        ''' <summary>The bound column's value in the binding's format string, else the control's own text.</summary>
        Private Shared Function TextOf(ByVal control As XRControl, ByVal row As DataRow) As String
            If TypeOf control Is XRPageInfo Then Return String.Format(CType(control, XRPageInfo).Format, 1, 1)
            Dim binding As XRBinding = control.DataBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
            If binding Is Nothing OrElse row Is Nothing Then Return control.Text
            Return String.Format(If(binding.FormatString, "{0}"), row(binding.DataMember.Substring(binding.DataMember.IndexOf("."c) + 1)))
        End Function
    End Class

End Namespace
