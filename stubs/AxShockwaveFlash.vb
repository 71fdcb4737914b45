' Stand-in for the Flash ActiveX control (AxShockwaveFlashObjects.AxShockwaveFlash), a renderer
' that can't be had here. It plays nothing: setting Movie keeps the path, marks the control as
' playing and shows the path as its text, so the preview names what is loaded.
Namespace AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private _movie As String

        Public Sub New()
            BackColor = System.Drawing.Color.White
        End Sub

        Public Property Movie() As String
            Get
                Return _movie
            End Get
            Set(ByVal value As String)
                _movie = value
                Playing = True
                Text = value
                Invalidate()
            End Set
        End Property

        Public Property Playing() As Boolean

        Public Property OcxState() As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
        End Sub
    End Class

End Namespace
