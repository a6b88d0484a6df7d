Partial Class frmPresupuesto
    Inherits System.Windows.Forms.Form

End Class
