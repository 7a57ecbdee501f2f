Partial Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

End Class
