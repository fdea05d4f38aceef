Partial Class RamChlorInput
    Inherits System.Windows.Forms.Form

End Class
