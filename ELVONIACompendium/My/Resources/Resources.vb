Namespace My.Resources

    ''' <summary>
    ''' The program's own images. None ships, so each stays blank.
    ''' </summary>
    Friend Module Resources

        Friend ReadOnly Property DeadlinesBG() As System.Drawing.Bitmap
            Get
                Return Nothing
            End Get
        End Property
    End Module
End Namespace
