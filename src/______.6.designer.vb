Partial Class 売上出庫伝票
    Inherits System.Windows.Forms.Form

End Class
