Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents BadPass_Timer As System.Windows.Forms.Timer
    Friend WithEvents AutoResults_timer As System.Windows.Forms.Timer
    Friend WithEvents AutoResults_DO As System.Windows.Forms.Timer
    Friend WithEvents lblAutoInProgress As System.Windows.Forms.Label
    Friend WithEvents chkAutoUp As System.Windows.Forms.CheckBox
    Public WithEvents lblAutoMessage As System.Windows.Forms.Label
    Friend WithEvents lblCommRx As System.Windows.Forms.Label
    Friend WithEvents lblCommTx As System.Windows.Forms.Label
    Friend WithEvents TimerTx As System.Windows.Forms.Timer
    Friend WithEvents TimerRx As System.Windows.Forms.Timer
    Friend WithEvents AutoResults_SafetyNet As System.Windows.Forms.Timer

End Class
