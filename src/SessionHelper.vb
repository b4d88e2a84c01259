Namespace Pelravia.Bank
    ''' <summary>
    ''' Values kept in the current user's session.
    ''' </summary>
    Public Class SessionHelper
        Private Const SelectedAccountKey As String = "SelectedAccountOrgElementId"

        ''' <summary>
        ''' OrgElementId of the account selected in the session; 0 when none is selected.
        ''' </summary>
        Public Shared Property SelectedAccountOrgElementId As Integer
            Get
                If HttpContext.Current.Session(SelectedAccountKey) Is Nothing Then
                    Return 0
                End If
                Return CInt(HttpContext.Current.Session(SelectedAccountKey))
            End Get
            Set(ByVal value As Integer)
                HttpContext.Current.Session(SelectedAccountKey) = value
            End Set
        End Property
    End Class
End Namespace
