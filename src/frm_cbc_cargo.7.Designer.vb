Partial Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

End Class
