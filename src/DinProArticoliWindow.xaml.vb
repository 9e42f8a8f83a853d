Partial Public Class ArticoliWindow

End Class
