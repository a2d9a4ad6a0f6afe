' Stand-in for the WebView2 web engine control (Microsoft.Web.WebView2.WinForms.WebView2).
' The real control cannot paint under Mono, so this plain control takes its place in the build:
' it keeps the address it is pointed at and shows that address as text. It renders no page.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.Web.WebView2.WinForms
    Public Class WebView2
        Inherits Control
        Implements ISupportInitialize

        Private _source As Uri

        Public Property Source As Uri
            Get
                Return _source
            End Get
            Set(value As Uri)
                _source = value
                Text = If(value Is Nothing, "", value.ToString())
                Invalidate()
            End Set
        End Property

        Public Property AllowExternalDrop As Boolean
        Public Property CreationProperties As Object
        Public Property ZoomFactor As Double = 1
        Public Property DefaultBackgroundColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Sub Reload()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
