Partial Class 食材データひらがな検索
    Inherits System.Windows.Forms.Form

End Class
