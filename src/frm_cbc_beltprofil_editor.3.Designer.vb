Partial Class frm_cbc_beltprofil_editor
    Inherits System.Windows.Forms.Form

End Class
