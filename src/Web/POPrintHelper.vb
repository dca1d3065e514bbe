Imports System.Data.Common
Imports Fennoren.Shopaid

Namespace Global.Fennoren.Web.Util4POPrint

    ''' <summary>
    ''' Reads a purchase order for printing. The table holds the order's keys: PODate, PONumber,
    ''' SCode (store code) and Status (True for a pending order). Amounts come in the format given.
    ''' </summary>
    Public Class POPrintHelper

        ''' <summary>The order's header as &lt;POCopy&gt; XML, or the error text.</summary>
        Public Shared Function GetPOCopyHeader4Print(ByVal con As DbConnection, ByVal htc As Hashtable, ByVal format As String) As String
            Return GetPOCopy4Print(con, "ssp_POCopyHeaderXML", htc, format)
        End Function

        ''' <summary>The order's lines as &lt;PODetails&gt; XML, or the error text.</summary>
        Public Shared Function GetPOCopyDetail4Print(ByVal con As DbConnection, ByVal htc As Hashtable, ByVal format As String) As String
            Return GetPOCopy4Print(con, "ssp_POCopyDetailXML", htc, format)
        End Function

        Private Shared Function GetPOCopy4Print(ByVal con As DbConnection, ByVal procedureName As String, ByVal htc As Hashtable, ByVal format As String) As String
            Return RunProcedure(con, procedureName, htc("PODate"), htc("PONumber"), htc("SCode"), htc("Status"), format)
        End Function

    End Class

End Namespace
