Namespace Pelravia.UserControls

    ''' <summary>
    ''' Date picker used by the inquiry page. The date is typed into its one text box.
    ''' </summary>
    Partial Public Class PelraviaDatePicker
        Inherits System.Web.UI.UserControl

        Protected WithEvents uxDate As Global.System.Web.UI.WebControls.TextBox

        ''' <summary>
        ''' The date as typed in the text box.
        ''' </summary>
        Public Property Text() As String
            Get
                Return uxDate.Text
            End Get
            Set(ByVal value As String)
                uxDate.Text = value
            End Set
        End Property

    End Class

End Namespace
