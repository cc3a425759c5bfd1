''' <summary>
''' Progress dialog shown while fm选择食物 reads its food table; GetTable widens Lbl_info and closes it.
''' </summary>
Public Class fmLoadData

End Class
