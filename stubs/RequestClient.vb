' Stand-in for the proxy of the bank's help-desk web service (WsHelpDesk), which can't be reached here.
' It answers from the DataSet file named by the appSettings key WsHelpDesk.DataFile (a path relative
' to the site folder), with the rows of the asked table whose id and OrgElementId match.
Namespace MelleLio.WsHelpDesk.Proxy
    Public Class RequestClient
        Public Function Load_LcInquiryDeatils(ByVal id As String, ByVal orgElementId As Integer) As DataSet
            Return LoadRows("LC", "sysTemId", id, orgElementId)
        End Function

        Public Function Load_SgInquiryDeatils(ByVal id As String, ByVal orgElementId As Integer) As DataSet
            Return LoadRows("SG", "SGApplicationId", id, orgElementId)
        End Function

        Public Function Load_BgInquiryDeatils(ByVal id As String, ByVal orgElementId As Integer) As DataSet
            Return LoadRows("BG", "BGApplicationId", id, orgElementId)
        End Function

        Private Function LoadRows(ByVal tableName As String, ByVal idColumn As String, ByVal id As String, ByVal orgElementId As Integer) As DataSet
            Dim _dsData As New DataSet
            _dsData.ReadXml(System.IO.Path.Combine(HttpRuntime.AppDomainAppPath, Configuration.WebConfigurationManager.AppSettings("WsHelpDesk.DataFile")))
            Dim _table As DataTable = _dsData.Tables(tableName)
            Dim _rows As DataTable = _table.Clone()
            For Each dr As DataRow In _table.Rows
                If dr(idColumn).ToString = id AndAlso CInt(dr("OrgElementId")) = orgElementId Then
                    _rows.ImportRow(dr)
                End If
            Next
            Dim _result As New DataSet
            _result.Tables.Add(_rows)
            Return _result
        End Function
    End Class
End Namespace
