Partial Class frmSyaryoHensei
    Inherits System.Windows.Forms.Form

End Class
