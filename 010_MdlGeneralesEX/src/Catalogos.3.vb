Option Strict Off
Option Explicit On

Partial Class Catalogos

End Class
