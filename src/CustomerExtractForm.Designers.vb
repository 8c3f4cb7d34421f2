Partial Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

End Class
