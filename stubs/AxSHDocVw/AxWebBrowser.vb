' Stand-in for Windows' ActiveX web browser control (AxSHDocVw.AxWebBrowser), which has no
' counterpart off Windows. It plays nothing: it keeps the URL it is told to navigate to and shows
' it as its text.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxSHDocVw
    Public Class AxWebBrowser
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public ReadOnly Property LocationURL As String
            Get
                Return Text
            End Get
        End Property

        Public Sub Navigate(ByVal URL As String)
            Text = URL
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
