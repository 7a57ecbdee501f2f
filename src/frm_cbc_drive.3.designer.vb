Partial Class frm_cbc_drive
    Inherits System.Windows.Forms.Form

End Class
