' Starts the program as a splash window that checks a key file on load, then opens the main window
' or the login window, chosen by User.AutoLock, when Continue is clicked or Timer_Next ticks. The
' constructor runs Set_App, Set_Defaults and LoadUser before Load, so User is set before either
' handler reads it. Each handoff stops the timer so it cannot open the next window twice.
Partial Public Class frmSplash
    Inherits System.Windows.Forms.Form

    <STAThread()> _
    Public Shared Sub Main()
        ' Runs until this form closes, so the handoffs hide it rather than close it.
        Call Application.Run(frmSplash)
    End Sub
    Public Sub New()
        MyBase.New()
        Call InitializeComponent()
        Call Set_App()
        Call Set_Defaults()
        Call LoadUser()
        ' Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        If User.AutoLock = True Then
            frmMain.DefInstance.Visible = True
            Me.Timer_Next.Enabled = False
            Me.Visible = False
        Else
            frmLogin.DefInstance.Visible = True
            Me.Timer_Next.Enabled = False
            Me.Visible = False
        End If
    End Sub

    Private Sub Timer_Next_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Next.Tick
        If User.AutoLock = True Then
            frmMain.DefInstance.Visible = True
            Me.Timer_Next.Enabled = False
            Me.Visible = False
        Else
            frmLogin.DefInstance.Visible = True
            Me.Timer_Next.Enabled = False
            Me.Visible = False
        End If
    End Sub

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failed check closes this form, which ends Application.Run and so the program.
        If LoadZAFM() = False Then
            ' Without a good key the next window must not open while the message is up.
            Me.Timer_Next.Enabled = False
            MessageBox.Show("The Main Security Key file has been corrupted or changed, Please re-install the application. The program will now exit.", "Main Security Key is Corrupt", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Me.Close()
        Else
            Me.lblVersion.Text = "Version " & CFG.Version
            Me.lblDate.Text = "Release Date " & CFG.Release_Date
            Me.Text = CFG.Product_Name & " - Welcomes You   by " & CFG.Comp_ID
            ' Only a zero C_Dist is given this default; any other value is kept.
            If C_Dist = 0 Then C_Dist = 4687500
            Load_Lang()
        End If
    End Sub

End Class
