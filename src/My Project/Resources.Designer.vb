Namespace My.Resources

    ''' <summary>
    ''' The project's pictures, embedded in the program (Resources\*.png).
    ''' </summary>
    Friend Module Resources

        Private Function GetPicture(ByVal name As String) As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("EvmeTor." & name & ".png"))
        End Function

        Friend ReadOnly Property _320_384() As System.Drawing.Bitmap
            Get
                Return GetPicture("320_384")
            End Get
        End Property

        Friend ReadOnly Property _480_588() As System.Drawing.Bitmap
            Get
                Return GetPicture("480_588")
            End Get
        End Property

        Friend ReadOnly Property _320_374() As System.Drawing.Bitmap
            Get
                Return GetPicture("320_374")
            End Get
        End Property

        Friend ReadOnly Property _480_748() As System.Drawing.Bitmap
            Get
                Return GetPicture("480_748")
            End Get
        End Property
    End Module
End Namespace
