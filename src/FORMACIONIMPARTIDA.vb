Partial Public Class FORMACIONIMPARTIDA

End Class
