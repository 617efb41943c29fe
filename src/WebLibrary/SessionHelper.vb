Namespace Pelravia.WebLibrary

    Public Class SessionHelper

        ''' <summary>
        ''' The organisation element of the account selected in this session.
        ''' </summary>
        Public Shared ReadOnly Property SelectedAccountOrgElementId() As Object
            Get
                Return HttpContext.Current.Session("SelectedAccountOrgElementId")
            End Get
        End Property

    End Class

End Namespace
