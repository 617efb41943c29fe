Namespace Pelravia.WebLibrary

    Public Enum eControlState
        Clear
    End Enum

    Public Class PageHelper

        ''' <summary>
        ''' Clear: empties each text box passed. Other controls, such as the product radio button, keep their state.
        ''' </summary>
        Public Shared Sub ResetControls(ByVal state As eControlState, ByVal ParamArray controls() As Control)
            For Each item As Control In controls
                If TypeOf item Is TextBox Then
                    DirectCast(item, TextBox).Text = String.Empty
                End If
            Next
        End Sub

    End Class

End Namespace
