''' <summary>
''' Displays one animated GIF, loaded by name from the embedded resources, at the form's top-left
''' corner at its native size. Load builds the resource name from local_pic_name, so that field must
''' be set first. It decodes the image, hands it to ImageAnimator and starts the timer. Ticks
''' advance and redraw the frame, and FormClosing stops the animation and frees the image and the
''' stream.
''' </summary>
Public Class et_animation_288x216

    Public local_pic As Image
    Public local_pic_name As String
    Private currentlyAnimating As Boolean = False
    Private sr As System.IO.Stream

    Sub AnimateImage()
        ImageAnimator.Animate(local_pic, _
         New EventHandler(AddressOf Me.onFrameChanged))
    End Sub

    Private Sub onFrameChanged(ByVal o As Object, ByVal e As EventArgs)

    End Sub

    Private Sub et_animation_288x216_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ImageAnimator.StopAnimate(local_pic, AddressOf Me.onFrameChanged)
        local_pic.Dispose()
        sr.Dispose()

    End Sub

    Private Sub tmr_288x216_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_288x216.Tick

        ' onFrameChanged does nothing, so the frame changes only here, when UpdateFrames moves the
        ' image to whichever frame is due by now.
        ImageAnimator.UpdateFrames(local_pic)

        Using lo_graphics As Graphics = CreateGraphics()
            lo_graphics.DrawImage(local_pic, New Point(0, 0))
        End Using
        Me.Invalidate()

    End Sub

    Private Sub et_animation_288x216_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set the style of the form to improve drawing quality
        Me.SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        Me.UpdateStyles()

        'get picture from embedded resource
        Dim myAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim strName As String = "ExerciseTraining." & local_pic_name & ".gif"
        ' The stream stays in a field instead of being closed after loading, because an image made
        ' by Image.FromStream needs its stream open until it is disposed.
        sr = myAssembly.GetManifestResourceStream(strName)

        'load the picture
        local_pic = Image.FromStream(sr)

        'form setup
        currentlyAnimating = False

        'animate it ;-)
        AnimateImage()
        tmr_288x216.Enabled = True
        tmr_288x216.Start()

    End Sub

    Private Sub et_animation_288x216_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        e.Graphics.DrawImage(local_pic, New Point(0, 0))

    End Sub
End Class
