' A top-most popup window with a painted gradient that fades in to a set opacity, can be dragged
' by its top strip, and fades out and disposes itself when closed. Callers fill the Friend fields
' (opacity, colours, flags, intType, objCallback) before the form loads. Load may place the form
' and then starts Timer1, which raises Opacity step by step. Every close path sets blnClose and
' re-enables Timer1, which then lowers Opacity until the form is disposed. The close picture
' starts this at once, body clicks do it through Timer2 when blnClickClose is set, and Timer3's
' tick does it directly. Option Strict Off is what lets objCallback.linkraised be called
' late-bound.
Option Strict Off
Option Explicit On 
#Region "PopupForm class"
Partial Friend Class PopupForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' dblOpacity has no initializer and is assigned only after New returns, so the form starts
        ' fully transparent here and Timer1 fades it in.
        Me.Opacity = dblOpacity
        Me.TopMost = True

        AddHandler PictureBox2.MouseDown, AddressOf Picturebox2_MouseDown
    End Sub

    Private Shared m_vb6FormDefInstance As PopupForm
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As PopupForm
        Get
            ' The close path disposes the form, so the next DefInstance read builds a fresh popup
            ' instead of handing back a disposed one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' This flag is true only while the constructor runs.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PopupForm()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PopupForm)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private blnClose As Boolean = False
    Friend dblOpacity As Double
    Friend gradColor1 As System.Drawing.Color

    Friend gradColor2 As System.Drawing.Color
    Friend blnMovable As Boolean
    Friend blnClickClose As Boolean
    Friend _forecolor As System.Drawing.Color
    Friend _linkcolor As System.Drawing.Color

#Region "Create shadow"

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <System.Security.Permissions.SecurityPermission( _
            System.Security.Permissions.SecurityAction.LinkDemand, UnmanagedCode:=True)> Get
            ' CreateParams is read when the window handle is created, so blnDropShadow must be set
            ' before the form is shown to have any effect.
            Dim baseParams As System.Windows.Forms.CreateParams = MyBase.CreateParams
            If (PopupForm.DropShadowSupported And blnDropShadow) Then
                baseParams.ClassStyle = baseParams.ClassStyle Or CS_DROPSHADOW
            End If
            Return baseParams
        End Get
    End Property

    Const CS_DROPSHADOW As Int32 = &H20000

    Public Shared ReadOnly Property DropShadowSupported() As Boolean
        Get
            'Drop shadows supported under Windows XP (5.1) or later
            Return IsWindowsXPOrAbove
        End Get
    End Property
    Public Shared ReadOnly Property IsWindowsXPOrAbove() As Boolean
        Get
            Dim osv As System.OperatingSystem = System.Environment.OSVersion

            ' Both an NT-family platform and a version of at least 5.1 are required; for example,
            ' 5.0 compares lower and yields False.
            Return ((osv.Platform = PlatformID.Win32NT) _
              AndAlso (osv.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0))
        End Get
    End Property

#End Region

    Private myFormDragging As Boolean = False
    Private myPointClicked As Point
    Friend blnDropShadow As Boolean
    Friend _FadeAnimation As Boolean
    Friend intType As Integer
    Friend objCallback As Object
#Region "paint"

    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim recGradientRectangle As New Rectangle(0, 0, Width - 1, Height - 1)
        ' Redrawn on every paint, a 45-degree gradient runs from gradColor1 to gradColor2 over the
        ' whole client area.
        Dim gradBrush As New Drawing2D.LinearGradientBrush(recGradientRectangle, gradColor1, gradColor2, 45.0F)

        'Fill the rectangle with the gradient
        e.Graphics.FillRectangle(gradBrush, recGradientRectangle)
        gradBrush.Dispose()

        ' Each paint rebuilds the top strip image: a vertical blue gradient with PictureBox4's
        ' image centred on it.
        Dim bm As New Bitmap(PictureBox2.Width, PictureBox2.Height)
        Dim g As Graphics = Graphics.FromImage(bm)
        Dim rect As New Rectangle(0, 0, PictureBox2.Width, PictureBox2.Height)

        Dim gradBru As New Drawing2D.LinearGradientBrush(rect, Color.FromArgb(96, 139, 214), Color.FromArgb(33, 83, 165), 90.0F)
        ' For example, a 300-wide PictureBox2 and a 20-wide PictureBox4 give centerx = 140.
        Dim centerx As Single = (PictureBox2.Width - PictureBox4.Width) / 2
        Dim centery As Single = (PictureBox2.Height - PictureBox4.Height) / 2
        g.FillRectangle(gradBru, rect)
        g.DrawImage(PictureBox4.Image, centerx, centery)
        g.Dispose()
        gradBru.Dispose()
        ' The old bitmap is disposed only after the new one is assigned, so PictureBox2 never
        ' shows a disposed image.
        Dim oldImage As Image = PictureBox2.Image
        PictureBox2.Image = bm
        If oldImage IsNot Nothing Then oldImage.Dispose()


    End Sub

#End Region

    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The gradient depends on the form size, so a resize forces a full repaint.
        Invalidate()
    End Sub

    ''' <summary>
    ''' Timer1 drives both fades, and blnClose picks the direction.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If blnClose = False Then
            If _FadeAnimation Then
                ' With dblOpacity 0.9 and a start at 0, the fade-in takes 90 ticks.
                Me.Opacity += 0.01
                If Me.Opacity >= dblOpacity Then Timer1.Enabled = False
            Else
                ' Without animation the timer only stops, leaving Opacity as set in New.
                Timer1.Enabled = False
            End If
        Else
            If _FadeAnimation Then
                Me.Opacity -= 0.01
                If Me.Opacity = 0 Then Me.Dispose()
            Else
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' The close picture skips Timer2's delay and starts the fade-out at once.
        blnClose = True
        Timer1.Enabled = True
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        ' While hovered, the close picture shows image 1, and image 0 is restored when the cursor
        ' leaves.
        PictureBox3.Image = ImageList1.Images(1)
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = ImageList1.Images(0)
    End Sub

    Private Sub PopupForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        If blnClickClose = True Then
            ' The close is deferred until Timer2 ticks, so it waits for Timer2's interval.
            Timer2.Enabled = True
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        If blnClickClose = True Then
            Timer2.Enabled = True
        End If
    End Sub
    Private intMonWidth As Single
    Private intMonHeight As Single
    Private Sub PopupForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' intType 2 puts the popup at the bottom right of the primary monitor; for example, a
        ' 1920x1080 monitor and a 300x120 form give Top 930 and Left 1618.
        If intType = 2 Then
            intMonWidth = SystemInformation.PrimaryMonitorSize.Width
            intMonHeight = SystemInformation.PrimaryMonitorSize.Height
            Me.DefInstance.Top = intMonHeight - Me.Height - 30
            Me.DefInstance.Left = intMonWidth - Me.Width - 2
        End If
        ' Starts the fade-in, or just stops Timer1 on its first tick when animation is off.
        Timer1.Enabled = True

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox5.Click, PictureBox6.Click
        If blnClickClose = True Then
            Timer2.Enabled = True
        End If
    End Sub


    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' This is a one-shot tick: it starts the fade-out and then disables itself.
        blnClose = True
        Timer1.Enabled = True
        Timer2.Enabled = False
    End Sub

    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        blnClose = True
        Timer1.Enabled = True
        ' Also cancels any pending Timer2 close, so the fade-out starts only once.
        Timer2.Enabled = False
        Timer3.Enabled = False
    End Sub

    ''' <summary>
    ''' Wired in New. Dragging by the top strip starts only when the popup is movable.
    ''' </summary>
    Private Sub Picturebox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If blnMovable Then
            myFormDragging = True
            ' The grab point is kept in PictureBox2 coordinates and used as the offset while
            ' dragging.
            myPointClicked = New Point(e.X, e.Y)
        End If
    End Sub

    Private Sub Picturebox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        myFormDragging = False
    End Sub

    Private Sub Picturebox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        If myFormDragging Then
            Dim myScreenPos As Point = Me.PointToScreen(New Point(e.X, e.Y))
            ' For example, a screen point of (500,400), a grab at (10,5), a caption of 23 and a
            ' border of 1 give a location of (490,371).
            myScreenPos.Offset(myPointClicked.X * -1, (myPointClicked.Y + _
                               SystemInformation.CaptionHeight + _
                               SystemInformation.BorderSize.Height) * -1)
            Me.Location = myScreenPos
        End If
    End Sub

    Private Sub Label1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label1.LinkClicked
        Dim tmpobj As Object
        ' The call is late-bound, and its result is not used.
        tmpobj = objCallback.linkraised()
    End Sub

    Private Sub LabelMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        ' While hovered, the link shows _linkcolor, and _forecolor returns on leave.
        Label1.LinkColor = _linkcolor
    End Sub

    Private Sub LabelMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.LinkColor = _forecolor
    End Sub

End Class
#End Region
