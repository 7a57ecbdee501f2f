Partial Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    'Transversal Reiter

    'Longitudinal Reiter
End Class
