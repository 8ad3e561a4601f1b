Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

End Class
