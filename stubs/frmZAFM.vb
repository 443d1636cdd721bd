' Stand-in for frmZAFM, the maker's password window in front of its service screen (the company
' and product settings kept in Zafm.scd). The password is not in the program, so this window asks
' for it and refuses every one; it makes and changes no key.
Public Class frmZAFM
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtPassword.PasswordChar = "*"c
        Me.txtPassword.SetBounds(8, 8, 200, 20)
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdOK.Text = "OK"
        Me.cmdOK.SetBounds(216, 6, 64, 24)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.cmdOK)
        Me.AcceptButton = Me.cmdOK
        Me.ClientSize = New System.Drawing.Size(288, 40)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Service Password"
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        txtPassword.Text = ""
        MessageBox.Show("The service password is not correct.", "Service Password", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

End Class
