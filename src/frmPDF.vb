Option Strict Off
Option Explicit On
''' <summary>
''' Shows the manual named by HelpFiles, from the program's folder, in a browser control that
''' fills the window.
''' </summary>
Public Class frmPDF
    Inherits System.Windows.Forms.Form

    Friend WithEvents Browser As System.Windows.Forms.WebBrowser

    Public Sub New()
        MyBase.New()
        Me.Browser = New System.Windows.Forms.WebBrowser
        Me.Browser.Dock = DockStyle.Fill
        Me.Controls.Add(Me.Browser)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub frmPDF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = CFG.Product_Name & " - " & HelpFiles
        Browser.Navigate(App.Path & "\" & HelpFiles)
    End Sub
End Class
