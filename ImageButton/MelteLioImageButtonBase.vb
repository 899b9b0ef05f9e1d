Namespace MelteLio.Controls.Base.Button

    ''' <summary>A Button whose face is the image of its state: normal, hover, pressed or active (focused).</summary>
    Public Class MelteLioImageButtonBase
        Inherits System.Windows.Forms.Button

        ''' <summary>
        ''' Any of the four images may be Nothing; StateImage then falls back to NormalImage.
        ''' </summary>
        Private _NormalImage, _HoverImage, _PressedImage, _ActiveImage As Image
        ''' <summary>
        ''' Hover and press are tracked here by the mouse overrides, while focus is read live from
        ''' Focused, so only these two need storing.
        ''' </summary>
        Private IsHovered, IsPressed As Boolean

        Public Sub New()
            ' The state image is the stretched background; the Button draws its text and icon over it.
            FlatStyle = FlatStyle.Flat
            ' With no border, the stretched background reaches the control's edges.
            FlatAppearance.BorderSize = 0
            BackgroundImageLayout = ImageLayout.Stretch
        End Sub

        Public Property NormalImage As Image
            Get
                Return _NormalImage
            End Get
            Set(ByVal value As Image)
                _NormalImage = value
                ' Each setter repaints at once, so changing the image of the state being shown
                ' takes effect immediately; for example, clearing ActiveImage while focused shows
                ' NormalImage.
                UpdateFace()
            End Set
        End Property

        Public Property HoverImage As Image
            Get
                Return _HoverImage
            End Get
            Set(ByVal value As Image)
                _HoverImage = value
                UpdateFace()
            End Set
        End Property

        Public Property PressedImage As Image
            Get
                Return _PressedImage
            End Get
            Set(ByVal value As Image)
                _PressedImage = value
                UpdateFace()
            End Set
        End Property

        Public Property ActiveImage As Image
            Get
                Return _ActiveImage
            End Get
            Set(ByVal value As Image)
                _ActiveImage = value
                UpdateFace()
            End Set
        End Property

        ''' <summary>The image of the current state, or NormalImage where that state has none.</summary>
        Private Function StateImage() As Image
            Dim Result As Image
            ' Pressed outranks hovered, which outranks focused; a button that is pressed, hovered
            ' and focused shows PressedImage.
            If IsPressed Then
                Result = PressedImage
            ElseIf IsHovered Then
                Result = HoverImage
            ElseIf Focused Then
                Result = ActiveImage
            Else
                Result = NormalImage
            End If
            ' A state without an image shows NormalImage; if NormalImage is also Nothing, the
            ' background is cleared.
            Return If(Result, NormalImage)
        End Function

        Private Sub UpdateFace()
            BackgroundImage = StateImage()
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            IsHovered = True
            UpdateFace()
            ' State and face are updated before the base raises MouseEnter, so handlers already
            ' see the new face.
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            ' Leaving clears only the hover flag, so a press dragged off the button keeps
            ' PressedImage until the mouse is released.
            IsHovered = False
            UpdateFace()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal mevent As MouseEventArgs)
            ' Only the left button changes the pressed state; other buttons still refresh the face
            ' but leave it as it was.
            If mevent.Button = MouseButtons.Left Then IsPressed = True
            UpdateFace()
            MyBase.OnMouseDown(mevent)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal mevent As MouseEventArgs)
            If mevent.Button = MouseButtons.Left Then IsPressed = False
            UpdateFace()
            MyBase.OnMouseUp(mevent)
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            ' Focus is not stored, so a refresh is enough for StateImage to pick the active or the
            ' normal image.
            MyBase.OnGotFocus(e)
            UpdateFace()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            UpdateFace()
        End Sub

    End Class

End Namespace
