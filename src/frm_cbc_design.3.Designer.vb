Partial Class frm_cbc_design
    Inherits System.Windows.Forms.Form

End Class
