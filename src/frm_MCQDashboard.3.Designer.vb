Partial Class frm_MCQDashboard
    Inherits System.Windows.Forms.Form

End Class
