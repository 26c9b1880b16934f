' Stand-in for Windows Media Player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which
' can't run here: it plays nothing and shows the URL it was given, so a look at the window
' shows what would play. Only what Form1 uses is here.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property URL() As String
            Get
                Return Me.Text
            End Get
            Set(ByVal value As String)
                Me.Text = value
                Me.Invalidate()
            End Set
        End Property

        Public Property OcxState() As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Me.URL, Me.Font, Me.ClientRectangle, Me.ForeColor)
        End Sub
    End Class
End Namespace
