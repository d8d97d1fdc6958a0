' Stand-in for the Shockwave Flash ActiveX player, which can't be had here (no COM, no Flash
' renderer, and AxHost can't create a window under Mono). It is a plain Control with only what
' MainForm uses: Movie, OcxState and ISupportInitialize. It plays nothing: it paints the file name
' of the movie it loaded, or nothing when the movie's file can't be read.
Public Class AxShockwaveFlash
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Private movieValue As String

    Public Property Movie() As String
        Get
            Return movieValue
        End Get
        Set(ByVal value As String)
            movieValue = value
            Try
                System.IO.File.ReadAllBytes(value)
                Text = value.Substring(value.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
            Catch ex As Exception
                Text = ""
            End Try
            Invalidate()
        End Set
    End Property

    ' The real player's persisted state. There is none to restore, so a value is ignored.
    Public WriteOnly Property OcxState() As System.Windows.Forms.AxHost.State
        Set(ByVal value As System.Windows.Forms.AxHost.State)
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
