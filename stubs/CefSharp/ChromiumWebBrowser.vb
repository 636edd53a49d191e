' Stand-in for CefSharp's Chromium browser control (CefSharp.WinForms.ChromiumWebBrowser), which is
' Windows-only and not served here. It renders no page: it shows the address it was given.
Namespace CefSharp.WinForms

    Public Class ChromiumWebBrowser
        Inherits Control

        Private _address As String

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property Address As String
            Get
                Return _address
            End Get
        End Property

        Public Sub Load(address As String)
            _address = address
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, "Stránka: " & _address, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
        End Sub

    End Class

End Namespace
