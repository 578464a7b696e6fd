Partial Class frmMonitor
    Inherits System.Windows.Forms.Form

End Class
