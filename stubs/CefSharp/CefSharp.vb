' Stand-in for CefSharp: Chromium is a renderer and is not served here. It keeps only the members
' that TelmeRel calls; the browser control renders no page and shows the address it was given.
Imports System.Drawing
Imports System.Windows.Forms

Namespace CefSharp
    Public NotInheritable Class Cef
        Public Shared Function Initialize(settings As WinForms.CefSettings) As Boolean
            Return True
        End Function
    End Class
End Namespace

Namespace CefSharp.WinForms
    Public Class CefSettings
    End Class

    Public Class ChromiumWebBrowser
        Inherits Control

        Public Sub New(address As String)
            Text = address
            Dock = DockStyle.Fill
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
        End Sub
    End Class
End Namespace
