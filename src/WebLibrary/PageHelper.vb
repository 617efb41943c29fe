Namespace Pelravia.WebLibrary

    Public Enum eControlState
        Clear
    End Enum

    Public Class PageHelper

        ''' <summary>
        ''' Clear: empties each text box and unchecks each radio or check button passed.
        ''' </summary>
        Public Shared Sub ResetControls(ByVal state As eControlState, ByVal ParamArray controls() As Control)
            For Each item As Control In controls
                If TypeOf item Is TextBox Then
                    DirectCast(item, TextBox).Text = String.Empty
                ElseIf TypeOf item Is CheckBox Then
                    DirectCast(item, CheckBox).Checked = False
                End If
            Next
        End Sub

    End Class

End Namespace
