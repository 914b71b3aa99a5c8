' Stand-in for Adobe's PDF viewer control (an ActiveX control, which can't be had without COM).
' It renders no PDF: its face shows the path of the file that the pane holds.
Public Class AxAcroPDF
    Inherits Label
    Implements ISupportInitialize

    Private _src As String

    Public Event OnError As EventHandler

    Public Sub New()
        BorderStyle = BorderStyle.FixedSingle
        TextAlign = Drawing.ContentAlignment.MiddleCenter
    End Sub

    ' Form1.resx holds no state for the control, so the designer hands in Nothing.
    Public Property OcxState As AxHost.State

    ' The file that the pane shows.
    Public Property src As String
        Get
            Return _src
        End Get
        Set(value As String)
            _src = value
            Text = value
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
