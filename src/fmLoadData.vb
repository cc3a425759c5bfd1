''' <summary>
''' Progress dialog shown while fm选择食物 reads its food table; GetTable widens Lbl_info and closes it.
''' </summary>
Public Class fmLoadData

    ''' <summary>
    ''' fm选择食物's ShowDialog disables this window before GetTable closes it, and Mono ignores Close
    ''' on a disabled window, so closing disposes it directly.
    ''' </summary>
    Public Shadows Sub Close()
        Dispose()
    End Sub
End Class
