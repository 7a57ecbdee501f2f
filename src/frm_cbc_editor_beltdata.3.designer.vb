Partial Class frm_cbc_editor_beltdata
    Inherits System.Windows.Forms.Form

End Class
