''' <summary>
''' On a click, builds a TileImages from the button's active image and saves the image for every row
''' and column as a PNG.
''' </summary>
Public Class Form1

    Private Sub MelteLioImageButtonBase1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MelteLioImageButtonBase1.Click

        Dim Test As New ImageButton.MelteLio.Controls.Base.Button.TileImages(MelteLioImageButtonBase1.ActiveImage, 3, 3)


        For Row As Integer = 0 To Test.Row - 1
            For Column As Integer = 0 To Test.Column - 1

                ' The relative path writes to the current working directory, and the name puts
                ' column before row: row 1, column 2 gives Segment_2_1.png.
                Test.GetImage(Row, Column).Save("Segment_" & Column & "_" & Row & ".png")

            Next
        Next


    End Sub

End Class
