Partial Class 仕入入庫伝票
    Inherits System.Windows.Forms.Form

End Class
