' Stand-in for the DevExpress.XtraSplashScreen namespace of the DevExpress WinForms suite: a splash form shown while the
' main form is being built and closed once the main form's window is created.
Namespace Global.DevExpress.XtraSplashScreen

    ''' <summary>A borderless form in the middle of the screen, outside the task bar.</summary>
    Public Class SplashScreen
        Inherits DevExpress.XtraEditors.XtraForm

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
        End Sub

        ''' <summary>Receives the commands sent to the splash form; a splash form that has commands overrides it.</summary>
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class

    ''' <summary>
    ''' Shows a splash form of the given type as soon as it is created (in the parent form's InitializeComponent), and
    ''' closes it ClosingDelay milliseconds after the parent form's window is created, or when the parent is disposed.
    ''' </summary>
    Public Class SplashScreenManager
        Private ReadOnly _parent As Form
        Private _splash As Form
        Private _timer As Timer

        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            _parent = parentForm
            _splash = DirectCast(Activator.CreateInstance(splashFormType), Form)
            _splash.Show()
            ' The parent is still being built on this thread, before any message loop: let the splash window
            ' appear and paint now.
            Application.DoEvents()
            _splash.Refresh()
            AddHandler _parent.HandleCreated, AddressOf ParentReady
            AddHandler _parent.Disposed, AddressOf CloseSplash
        End Sub

        Public Property ClosingDelay As Integer

        Private Sub ParentReady(sender As Object, e As EventArgs)
            RemoveHandler _parent.HandleCreated, AddressOf ParentReady
            If ClosingDelay <= 0 Then
                CloseSplash(sender, e)
                Return
            End If
            _timer = New Timer With {.Interval = ClosingDelay}
            AddHandler _timer.Tick, AddressOf CloseSplash
            _timer.Start()
        End Sub

        Private Sub CloseSplash(sender As Object, e As EventArgs)
            If _timer IsNot Nothing Then _timer.Dispose()
            _timer = Nothing
            ' Disposed rather than closed: mono does not carry out a Close while the main form shows a modal
            ' dialog (the licence check in its Load).
            If _splash IsNot Nothing Then _splash.Dispose()
            _splash = Nothing
        End Sub
    End Class
End Namespace
