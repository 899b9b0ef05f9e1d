Namespace MelteLio.Controls.Base.Button

    ''' <summary>Cuts an image into a grid of pieces: the rows split its height, the columns its width.</summary>
    Public Class TileImages

        Private ReadOnly Pieces(,) As Bitmap

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Public Sub New(ByVal image As Image, ByVal row As Integer, ByVal column As Integer)
            Me.Row = row
            Me.Column = column
            ReDim Pieces(row - 1, column - 1)

            Dim Source As New Bitmap(image)
            For R As Integer = 0 To row - 1
                ' Edges are rounded down, so uneven sizes still cover every pixel exactly once.
                Dim Top As Integer = Source.Height * R \ row
                Dim Bottom As Integer = Source.Height * (R + 1) \ row
                For C As Integer = 0 To column - 1
                    Dim Left As Integer = Source.Width * C \ column
                    Dim Right As Integer = Source.Width * (C + 1) \ column
                    Pieces(R, C) = Source.Clone(New Rectangle(Left, Top, Right - Left, Bottom - Top), Source.PixelFormat)
                Next
            Next
            Source.Dispose()
        End Sub

        Public Function GetImage(ByVal row As Integer, ByVal column As Integer) As Bitmap
            Return Pieces(row, column)
        End Function

    End Class

End Namespace
