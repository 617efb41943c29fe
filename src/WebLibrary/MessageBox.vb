Namespace Pelravia.WebLibrary

    ''' <summary>
    ''' Shows a message to the user as a browser alert on the page being answered.
    ''' </summary>
    Public Class MessageBox

        Public Enum eMessageType
            Info
            Err
        End Enum

        ''' <summary>
        ''' Registers an alert with the message on the current page. An empty message shows nothing.
        ''' </summary>
        Public Shared Sub Show(ByVal message As String, Optional ByVal messageType As eMessageType = eMessageType.Info)
            If String.IsNullOrEmpty(message) Then
                Return
            End If
            Dim page As System.Web.UI.Page = DirectCast(HttpContext.Current.Handler, System.Web.UI.Page)
            page.ClientScript.RegisterStartupScript(GetType(MessageBox), messageType.ToString(), _
                "alert('" & HttpUtility.JavaScriptStringEncode(message) & "');", True)
        End Sub

    End Class

End Namespace
