Option Strict Off
Option Explicit On
''' <summary>
''' The login window that frmSplash shows when the screen is not locked at start. A user of
''' CP-Reus.c2k is let in as frmMain.UnLock_Process lets one in, and frmMain is shown.
''' </summary>
Public Class frmLogin

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmLogin
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' A new form is built on first use or after disposal, so a closed login window is never handed
    ''' out again.
    ''' </summary>
    Public Shared Property DefInstance() As frmLogin
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmLogin()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmLogin)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All caption texts come from LoginFields 1 to 5.
        Me.Text = CFG.Product_Name & " - " & LoginFields(1) & "   by " & CFG.Comp_ID
        lblTitle.Text = LoginFields(1)
        lblUserName.Text = LoginFields(2)
        lblPassword.Text = LoginFields(3)
        cmdOK.Text = LoginFields(4)
        cmdCancel.Text = LoginFields(5)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim i As Integer

        ' Both flags are cleared first, so rights from an earlier login never carry over.
        Flag.Admin_User = False
        Flag.Normal_User = False
        ' User.info(0, 0) holds the row count. Column 3 is the name and column 4 the password. The
        ' loop does not stop at a match, so a later matching row decides the rights: access True
        ' gives admin, False gives normal user.
        For i = 1 To User.info(0, 0)
            If User.info(i, 4) = txtPassword.Text And User.info(i, 3) = txtUserName.Text Then
                Flag.Admin_User = User.access(i)
                Flag.Normal_User = Not User.access(i)
            End If
        Next i

        If Flag.Admin_User = True Or Flag.Normal_User = True Then
            Flag.Bad_PassCNT = 0
            txtPassword.Text = ""
            frmMain.DefInstance.Visible = True
            ' The window is hidden rather than closed, because closing it ends the application.
            Me.Visible = False
        Else
            ' A failure only raises Bad_PassCNT, and nothing here acts on the count.
            Flag.Bad_PassCNT += 1
            MsgBox("The User Name and Password are incorrect! Please try again or call the Administrator." & Chr(13) & Chr(13) & "Remember that the User Name and Password as case sensitive!", MsgBoxStyle.Exclamation, "Wrong Password")
            txtPassword.Text = ""
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Application.Exit()
    End Sub

    Private Sub frmLogin_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        Application.Exit()
    End Sub
End Class
