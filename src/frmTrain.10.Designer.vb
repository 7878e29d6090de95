Partial Class frmTrain
    Inherits System.Windows.Forms.Form

End Class
