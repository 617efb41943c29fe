Namespace Pelravia.Bank

    ''' <summary>
    ''' Options of a data access call. The inquiry page creates it and sets none.
    ''' </summary>
    Public Class AdDataAccessOptions
    End Class

End Namespace
