Imports System.Reflection

' One class, so that the tests that make forms run one after another.
Public Class ImageButtonTests

    Private Shared Function Demo(ByVal form As Form, ByVal name As String) As MelteLioImageButtonBase
        ' DirectCast throws if the named control is of another type.
        Return DirectCast(form.Controls(name), MelteLioImageButtonBase)
    End Function

    ' The form loads the images of all six buttons from the demo's resources.
    <Fact>
    Public Sub Form1LoadsEachButtonsImagesFromTheResources()
        Using Form As New ImageButtonDemo.Form1()
            Dim Buttons = Form.Controls.OfType(Of MelteLioImageButtonBase)().ToList()
            Assert.Equal(6, Buttons.Count)
            For Each Button In Buttons
                Assert.NotNull(Button.NormalImage)
                Assert.NotNull(Button.HoverImage)
                Assert.NotNull(Button.PressedImage)
            Next
            ' All six buttons need the first three images, but only four of them have an Active
            ' image.
            Assert.Equal(4, Buttons.Where(Function(B) B.ActiveImage IsNot Nothing).Count())
            Assert.Equal(New Size(16, 16), Demo(Form, "MelteLioImageButtonBase3").Image.Size)
        End Using
    End Sub

    ' The painted face follows the state: normal, hover, pressed, active, and normal where a state has no image.
    <Fact>
    Public Sub TheFaceIsTheImageOfTheState()
        ' Other takes the focus first, so the starting face is the normal image rather than the
        ' active one; Top = 40 keeps Subject clear of it.
        Using Form As New Form(), Other As New System.Windows.Forms.Button(), Subject As New MelteLioImageButtonBase()
            Subject.NormalImage = Plain(Color.Blue)
            Subject.HoverImage = Plain(Color.Orange)
            Subject.PressedImage = Plain(Color.Red)
            Subject.ActiveImage = Plain(Color.Green)
            Subject.Size = New Size(80, 30)
            Subject.Top = 40
            Form.Controls.Add(Other)
            Form.Controls.Add(Subject)
            Form.Show()
            Other.Focus()
            ' Pending focus messages are processed before the face is drawn.
            Application.DoEvents()
            Assert.Equal(Color.Blue.ToArgb(), Face(Subject))

            ' Send calls the protected handlers directly, so no real mouse input is needed.
            Send(Subject, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(Color.Orange.ToArgb(), Face(Subject))
            Send(Subject, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.Equal(Color.Red.ToArgb(), Face(Subject))
            Send(Subject, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            ' Releasing clears the press while the hover remains, so the face returns to the hover
            ' image.
            Assert.Equal(Color.Orange.ToArgb(), Face(Subject))

            Subject.Focus()
            Application.DoEvents()
            Send(Subject, "OnMouseLeave", EventArgs.Empty)
            ' Subject is focused while still hovered, which keeps the hover image; only after
            ' leaving does focus decide, giving green.
            Assert.Equal(Color.Green.ToArgb(), Face(Subject))
            ' The setter's refresh alone changes the face; with no Active image, focus falls back
            ' to blue.
            Subject.ActiveImage = Nothing
            Assert.Equal(Color.Blue.ToArgb(), Face(Subject))
        End Using
    End Sub

    ' The pieces have the size and the colour of their regions, also where the size does not divide evenly.
    <Theory>
    <InlineData(30, 21)>
    <InlineData(31, 20)>
    Public Sub TileImagesCutsTheImageIntoItsRegions(ByVal width As Integer, ByVal height As Integer)
        ' Sizes 30 and 21 or 31 and 20 cover both even and uneven splits; with a width of 31, the
        ' edges 0, 10, 20, 31 give widths 10, 10, 11.
        Dim Image As New Bitmap(width, height), Regions(2, 2) As Rectangle
        Using G = Graphics.FromImage(Image)
            For R As Integer = 0 To 2
                For C As Integer = 0 To 2
                    ' Regions use the same rounded-down edges as TileImages, so the expected sizes
                    ' match exactly.
                    Regions(R, C) = Rectangle.FromLTRB(width * C \ 3, height * R \ 3, width * (C + 1) \ 3, height * (R + 1) \ 3)
                    ' Channels 0, 100 and 200 give each of the nine regions its own colour.
                    Using Brush As New SolidBrush(Color.FromArgb(R * 100, C * 100, 50))
                        G.FillRectangle(Brush, Regions(R, C))
                    End Using
                Next
            Next
        End Using

        Dim Tiles As New TileImages(Image, 3, 3)
        For R As Integer = 0 To 2
            For C As Integer = 0 To 2
                Dim Piece = Tiles.GetImage(R, C), Expected = Color.FromArgb(R * 100, C * 100, 50).ToArgb()
                Assert.Equal(Regions(R, C).Size, Piece.Size)
                ' Each pixel must match its region, so a piece shifted by one pixel would pick up
                ' a neighbour's colour and fail.
                Assert.All(Pixels(Piece), Sub(P) Assert.Equal(Expected, P))
            Next
        Next
    End Sub

    ' A click on the first button saves its Active image as nine pieces, Segment_<column>_<row>.png.
    <Fact>
    Public Sub ClickingTheFirstButtonSavesTheActiveImageInNinePieces()
        ' A fresh temporary folder becomes the working directory, because the demo's nine files
        ' are expected to appear there.
        Dim Folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Folder)
        Dim Before = Environment.CurrentDirectory
        Try
            Environment.CurrentDirectory = Folder
            Using Form As New ImageButtonDemo.Form1()
                Form.Show()
                Dim First = Demo(Form, "MelteLioImageButtonBase1")
                ' The copy is taken before the click, so the pieces are compared against the image
                ' as it was.
                Dim Active = New Bitmap(First.ActiveImage)
                First.PerformClick()

                Assert.Equal(9, Directory.GetFiles(Folder).Length)
                Dim Top = 0
                For Row As Integer = 0 To 2
                    Dim Left = 0, Height = 0
                    For Column As Integer = 0 To 2
                        ' File names give the column before the row.
                        Using Piece As New Bitmap(Path.Combine(Folder, "Segment_" & Column & "_" & Row & ".png"))
                            ' Left advances by each piece's width and Top by its row's height, so
                            ' each file is compared with the region at its running offset.
                            Dim Part = Active.Clone(New Rectangle(Left, Top, Piece.Width, Piece.Height), Active.PixelFormat)
                            Assert.Equal(Pixels(Part), Pixels(Piece))
                            Left += Piece.Width
                            Height = Piece.Height
                        End Using
                    Next
                    Assert.Equal(Active.Width, Left)
                    Top += Height
                Next
                ' The widths of each row and the heights of the rows must add up to the whole
                ' image, so no pixel is lost or repeated.
                Assert.Equal(Active.Height, Top)
            End Using
        Finally
            ' The working directory is restored and the folder removed even when an assertion
            ' fails.
            Environment.CurrentDirectory = Before
            Directory.Delete(Folder, True)
        End Try
    End Sub

    Private Shared Function Plain(ByVal colour As Color) As Bitmap
        Dim Image As New Bitmap(20, 10)
        Using G = Graphics.FromImage(Image)
            G.Clear(colour)
        End Using
        Return Image
    End Function

    ''' <summary>The colour of the painted control away from its text, near its top left corner.</summary>
    Private Shared Function Face(ByVal control As Control) As Integer
        Using Shot As New Bitmap(control.Width, control.Height)
            control.DrawToBitmap(Shot, New Rectangle(Point.Empty, control.Size))
            ' Pixel (4,4) lies near the corner, away from the text drawn over the background.
            Return Shot.GetPixel(4, 4).ToArgb()
        End Using
    End Function

    Private Shared Sub Send(ByVal control As Control, ByVal handler As String, ByVal e As EventArgs)
        ' NonPublic with Instance finds the protected override, and Invoke passes the event
        ' arguments to it.
        GetType(MelteLioImageButtonBase).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Private Shared Iterator Function Pixels(ByVal image As Bitmap) As IEnumerable(Of Integer)
        For Y As Integer = 0 To image.Height - 1
            For X As Integer = 0 To image.Width - 1
                ' Pixels are yielded row by row, so two images compare equal only when their
                ' pixels match in the same order.
                Yield image.GetPixel(X, Y).ToArgb()
            Next
        Next
    End Function

End Class
