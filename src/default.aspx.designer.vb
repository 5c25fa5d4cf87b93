Partial Public Class passwords_shared_default
End Class
