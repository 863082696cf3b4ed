Imports DevExpress.XtraSplashScreen

Public Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen
    Dim ImageCollection As DevExpress.Utils.ImageCollection = New DevExpress.Utils.ImageCollection

#Region "Enums"
    ' Events raised by a form should be defined within the form 
    ' in which they are raised.
    Public Enum SplashScreenCommand
        SomeCommandId
    End Enum
#End Region

    Public Sub New()
        InitializeComponent()
        ' Replaces the designer's label text, so the shown startup version must be changed here,
        ' not in the designer.
        labelControl2.Text = "Starting ALRILIX RFIATnet 1.92 ..."

    End Sub

    #Region "Overrides"
    ''' <summary>
    ''' Adds no handling of its own; every command goes straight to the base class.
    ''' </summary>
    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub
    #End Region


    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
